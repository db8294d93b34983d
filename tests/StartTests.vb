''' <summary>
''' Checks that starting the main window on a fresh database raises no message, records a Demo
''' status with generated ids, and leaves the user logged out with File and Options disabled.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub NewDatabaseStartsInTheTrialLoggedOut()
        NewDatabase()
        Dim main As Main_Form = Nothing
        Run(Sub()
                main = My.MyProject.Forms.Main_Form
                main.Show()
            End Sub, 800)
        Assert.Empty(Messages)
        Assert.Equal("Demo", Sql("SELECT V_Status FROM Validation_Table"))
        Dim oneId As String = Sql("SELECT V_One_ID FROM Validation_Table")
        Assert.Matches("^[0-9]{3,9}$", oneId)
        ' Each digit of V_One_ID must map to its decimal character code, so an id of 123 gives
        ' 495051.
        Assert.Equal(String.Concat(oneId.Select(Function(c) AscW(c).ToString())), Sql("SELECT V_Two_ID FROM Validation_Table"))
        Assert.Matches("^[0-9A-F]{16}$", CStr(Sql("SELECT V_MID FROM Validation_Table")))
        Run(Sub()
                Assert.Equal("Login", main.ToolLog_Status.Text)
                Assert.False(main.FileMenu.Enabled)
                Assert.False(main.OptionsToolStripMenuItem.Enabled)
            End Sub)
    End Sub
End Class
