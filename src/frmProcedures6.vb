''' <summary>
''' Reads an employee type and sales figure from the form and, for type "S" with numeric sales,
''' picks a tiered bonus rate, shows it, and writes sales times that rate into txtBonus.
''' </summary>
Public Class frmProcedures6
    Private Sub btnBonusPercent_Click(sender As Object, e As EventArgs) Handles btnBonusPercent.Click
        Dim sales As Double
        ' Exact, case-sensitive match: only "S" qualifies.
        If txtType.Text = "S" Then
            ' Checked before CDbl so non-numeric text shows a message instead of reaching the
            ' conversion.
            If Not IsNumeric(txtSales.Text) Then
                MessageBox.Show("Sales must be a number")
                Exit Sub
            End If
            sales = CDbl(txtSales.Text)
            CalcBonusPer(sales)
        Else
            MessageBox.Show("Not eligible for sales bonus")
        End If
    End Sub
    Private Sub CalcBonusPer(sales As Double)
        Dim bonusPercentage As Object
        Dim bonus As Double
        ' Tiers are checked highest first with strict >, so exactly 500000 earns 1%; 600000 earns
        ' 3%, bonus 18000.
        If sales > 1000000 Then
            bonusPercentage = 0.05
        ElseIf sales > 500000 Then
            bonusPercentage = 0.03
        ElseIf sales > 250000 Then
            bonusPercentage = 0.01
        Else
            bonusPercentage = 0
        End If
        MessageBox.Show(bonusPercentage)
        ' Sales of 250000 or less get rate 0 and a bonus of 0; 1200000 gets 0.05, giving 60000.
        bonus = sales * bonusPercentage
        txtBonus.Text = bonus

    End Sub
End Class
