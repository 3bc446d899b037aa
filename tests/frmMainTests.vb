Public Class frmMainTests

    'My.Application, as the program starts it, opens frmMain; the test closes it once it is shown
    <Fact>
    Public Sub StartOpensPrimeFactorizationWindow()
        Dim title As String = Nothing
        Dim onIdle As EventHandler = Nothing
        onIdle = Sub()
                     RemoveHandler Application.Idle, onIdle
                     title = Application.OpenForms(0).Text
                     Application.OpenForms(0).Close()
                 End Sub
        AddHandler Application.Idle, onIdle
        Dim app As ApplicationServices.WindowsFormsApplicationBase = Activator.CreateInstance(GetType(Assignment5.frmMain).Assembly.GetType("Assignment5.My.MyApplication"), True)
        app.Run(New String() {})
        Assert.Equal("Prime Factorization", title)
    End Sub

    'Submit on the form as the program builds it shows the prime factors in txtFactors
    <Theory>
    <InlineData("360", "2 2 2 3 3 5 ")>
    <InlineData("1", "1 ")>
    Public Sub SubmitShowsPrimeFactors(ByVal number As String, ByVal factors As String)
        Using form As New Assignment5.frmMain()
            form.Show()
            form.Controls("txtNumber").Text = number
            CType(form.Controls("btnSubmit"), Button).PerformClick()
            Assert.Equal(factors, form.Controls("txtFactors").Text)
        End Using
    End Sub

    'IsPositiveWhole decides between the factors and the "Invalid Input" message box
    <Fact>
    Public Sub IsPositiveWholeAcceptsOnlyPositiveWholeNumbers()
        Using form As New Assignment5.frmMain()
            Assert.False(form.IsPositiveWhole("abc"))
            Assert.False(form.IsPositiveWhole(""))
            Assert.False(form.IsPositiveWhole("-3"))
            Assert.False(form.IsPositiveWhole("0"))
            Assert.False(form.IsPositiveWhole("2.5"))
            Assert.False(form.IsPositiveWhole("2147483648"))
            Assert.True(form.IsPositiveWhole("2147483647"))
        End Using
    End Sub

End Class
