Imports Xunit
Imports VistaDB.Provider

Public Class StartTests

    <Fact>
    Public Sub StartCreatesTheDatabaseThenOpensItAndFillsTeamVariables()
        ' Starting on an empty folder creates the database file there, and its team settings start
        ' at 9 innings per game.
        Dim conn As VistaDBConnection = NewTeamDatabase()
        Assert.True(IO.File.Exists(IO.Path.Combine(COMMON_APP_PATH, SAMPLE_DB_FILE)))
        Assert.Equal(9, InningsPerGame())
        ' A player row is stored so the reopened database can be checked for it.
        DataLayerTests.AddPlayer(conn, "Eve")

        ' TeamVariables is emptied so that its ERAInnings value can only come from opening the
        ' database again.
        TeamVariables.Clear()
        OpenTeamDatabase()
        Dim list As New Players(DBConnection)
        list.GetObjects()
        Assert.Single(list.Items)
        Assert.Equal(9, TeamVariables("ERAInnings"))
    End Sub

    <Fact>
    Public Sub StartRefusesADatabaseOfAnotherSport()
        Dim conn As VistaDBConnection = NewTeamDatabase()
        conn.Open()
        ' The team settings now name another sport.
        Call New VistaDBCommand("UPDATE TEAMINFO SET ti_value = 'FB' WHERE ti_name = 'Sport'", conn).ExecuteNonQuery()
        conn.Close()
        ' The connection is cleared first, so the Null check proves the failed open leaves no
        ' connection set.
        DBConnection = Nothing
        Assert.Throws(Of WrongSportVersionException)(Sub() OpenTeamDatabase())
        Assert.Null(DBConnection)

        ' the main window's Load shows the message, then the window closes and the program ends
        Dim main As New frmMain
        ' Form's protected OnLoad raises Load, as showing the window would.
        Dim load = Sub() GetType(Form).GetMethod("OnLoad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, {EventArgs.Empty})
        ' Exactly one message box is expected, and it is answered OK.
        Assert.Equal(1, DataViewTests.AnswerMessageBoxes("OK", load))
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub LicenceDialogRefusesAWrongKey()
        NewTeamDatabase()
        Dim dialog As New frmLicense
        dialog.Show()
        dialog.txtLicense.Text = "1234-5678"
        ' A wrong key brings one message. The licence number stays 0, the dialog stays open, and
        ' no app.xml settings file is written.
        Assert.Equal(1, DataViewTests.AnswerMessageBoxes("OK", Sub() dialog.btnUnlock.PerformClick()))
        Assert.Equal(0UL, mAppSettings.LicenseNumber)
        Assert.True(dialog.Visible)
        Assert.False(IO.File.Exists(IO.Path.Combine(COMMON_APP_PATH, "app.xml")))
        dialog.Close()
    End Sub

    <Fact>
    Public Sub WaitingFormStaysResponsiveAndClosesWhenTheWorkIsDone()
        Dim done As Boolean = False
        Dim f As New frmWaiting(Sub()
                                    Threading.Thread.Sleep(2000)
                                    done = True
                                End Sub, "Collecting", "Please wait")
        ' The work takes 2 seconds, so it has not finished when the constructor returns.
        Assert.False(done)
        Dim bar As ProgressBar = CType(f.Controls.Find("pbProgressBar", True)(0), ProgressBar)
        Dim highest As Integer = 0
        Dim clock As Stopwatch = Stopwatch.StartNew()
        ' DoEvents lets the waiting form update and close itself. The 10-second limit ends the
        ' loop if it never closes, and the highest bar value seen must reach 100.
        Do While Not f.IsDisposed AndAlso clock.ElapsedMilliseconds < 10000
            Application.DoEvents()
            highest = Math.Max(highest, bar.Value)
            Threading.Thread.Sleep(10)
        Loop
        Assert.True(f.IsDisposed)
        Assert.True(done)
        Assert.Equal(100, highest)
    End Sub

    <Fact>
    Public Sub ChildFormManagerOpensOneWindowPerKind()
        NewTeamDatabase()
        Dim main As New Form With {.IsMdiContainer = True}
        main.Show()
        Dim manager As New ChildFormManager(main)
        manager.ShowForm(New frmTeamInfo)
        manager.ShowForm(New frmTeamInfo)
        manager.ShowForm(New frmDataView(DataViews.FieldDataView))
        ' A second form of a kind already open adds no window. The two data views count as
        ' different kinds, so there are 3 windows.
        manager.ShowForm(New frmDataView(DataViews.FieldDataView))
        manager.ShowForm(New frmDataView(DataViews.PracticeDataView))
        Assert.Equal(3, main.MdiChildren.Length)

        ' Closing the first child frees its kind. The new team info window is then added, which
        ' keeps the count at 3 only if the closed window was the team info one.
        main.MdiChildren(0).Close()
        manager.ShowForm(New frmTeamInfo)
        Assert.Equal(3, main.MdiChildren.Length)
        main.Close()
    End Sub
End Class
