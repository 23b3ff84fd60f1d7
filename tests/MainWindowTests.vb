Public Class MainWindowTests

    <Fact>
    Public Sub J1_FreshDatabaseShowsTrialAndConfigureButtons()
        NewDatabase()
        Run(Sub()
                Dim main = Start()
                Assert.Equal("Trial Version (30 days remaining)", main.lblVersionInfo.Text)
                Assert.Equal("Configure 1st User", main.FirstUserButton.Text)
                Assert.Equal("Configure 2nd User", main.SecondUserButton.Text)
            End Sub)
    End Sub

    Public Shared Sub StartWithoutDatabase()
        Start()
    End Sub

    <Fact>
    Public Sub J1_MissingDatabaseShowsMessageAndEnds()
        Dim dir = NewDatabase(withDatabase:=False)
        Assert.Equal(0, RunChild("MainWindowTests.StartWithoutDatabase"))
        Assert.Equal({"Database file (" & dir & "\VBBudget.mdb) is missing in the current directory"}, ChildMessages())
    End Sub

End Class
