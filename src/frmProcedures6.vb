Public Class frmProcedures6
    Private Sub btnBonusPercent_Click(sender As Object, e As EventArgs) Handles btnBonusPercent.Click
        Dim sales As Double
        ' Exact, case-sensitive match: only "S" qualifies.
        If txtType.Text = "S" Then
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
        Dim bonusprecentage As Object
        Dim bonus As Double
        ' Tiers are checked highest first with strict >, so exactly 500000 earns 1%; 600000 earns
        ' 3%, bonus 18000.
        If sales > 1000000 Then
            bonusprecentage = 0.05
        ElseIf sales > 500000 Then
            bonusprecentage = 0.03
        ElseIf sales > 250000 Then
            bonusprecentage = 0.01
        Else
            bonusprecentage = 0
        End If
        MessageBox.Show(bonusprecentage)
        bonus = sales * bonusprecentage
        txtBonus.Text = bonus

    End Sub
End Class
