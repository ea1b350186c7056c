<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class frmProcedures6Tests

    ' Does what holds the thread (a modal box, the program's message loop) while a timer closes the first
    ' open form that read gives a text for; returns that text.
    Private Shared Function CloseFormDuring(read As Func(Of Form, String), action As Action) As String
        Dim text As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If text Is Nothing Then
                            text = read(open)
                            If text IsNot Nothing Then open.Close()
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return text
    End Function

    ' Under Mono a message box is a form whose text is in its private field msgbox_text.
    Private Shared Function BoxText(open As Form) As String
        Dim field = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(field Is Nothing, Nothing, CStr(field.GetValue(open)))
    End Function

    ' Fills Type and Sales in a shown form, presses "Calculate Bonus %" and returns the box's text and Bonus.
    Private Shared Function Calculate(type As String, sales As String, Optional bonus As String = "") As String()
        Using form As New procedues6.frmProcedures6
            form.Show()
            form.txtType.Text = type
            form.txtSales.Text = sales
            form.txtBonus.Text = bonus
            Dim box = CloseFormDuring(AddressOf BoxText, Sub() form.btnBonusPercent.PerformClick())
            Return {box, form.txtBonus.Text}
        End Using
    End Function

    <Fact>
    Public Sub StartOpensProceduresAndEndsWhenItCloses()
        Dim title = CloseFormDuring(Function(open) If(TypeOf open Is procedues6.frmProcedures6, open.Text, Nothing),
                                    Sub() Call New procedues6.My.MyApplication().Run(New String() {}))
        Assert.Equal("Procedures", title)
    End Sub

    <Fact>
    Public Sub SalespersonGetsPercentageThenBonus()
        Assert.Equal({"0.03", "18000"}, Calculate("S", "600000"))
        Assert.Equal({"Sales must be a number", "7"}, Calculate("S", "", "7"))
    End Sub

    <Fact>
    Public Sub OtherTypesAreRefusedAndBonusKept()
        For Each type In {"", "s", "P"}
            Assert.Equal({"Not eligible for sales bonus", "7"}, Calculate(type, "600000", "7"))
        Next
    End Sub

    <Fact>
    Public Sub TiersAreStrictAtEachBoundary()
        Assert.Equal({"0.03", "30000"}, Calculate("S", "1000000"))
        Assert.Equal({"0.05", "50000.05"}, Calculate("S", "1000001"))
        Assert.Equal({"0.01", "5000"}, Calculate("S", "500000"))
        Assert.Equal({"0.03", "15000.03"}, Calculate("S", "500001"))
        Assert.Equal({"0", "0"}, Calculate("S", "250000"))
        Assert.Equal({"0.01", "2500.01"}, Calculate("S", "250001"))
    End Sub
End Class
