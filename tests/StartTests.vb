''' <summary>Start-up: the connection ConnectionStringDialogTest saves, and HR's sign-in through it.</summary>
Public Class StartTests
    <Fact> Public Sub SavedConnectionIsShownAgainAndSignsIn()
        SignIn()
        Dim again As New ConnectionStringDialogTest.MainForm
        again.Show()
        Assert.Equal(TestConnection, again.CnnStrTextBox.Text)
        Assert.Equal("Administrator", userinfo.UsrName)
        Assert.True(U_EmlpoBasicAdd)
    End Sub
End Class
