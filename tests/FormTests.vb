' The windows are the program's own default instances (My.Forms), one set per thread, so the
' tests run one after another and each sets every field it reads.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the main window through its buttons and menus as a user would, then checks the generated
''' command text, the clipboard and which windows open or close.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' Returns the shared default main window with all four inputs overwritten. A window left open
    ''' by an earlier test keeps its old values, so every field a test reads must be set here.
    ''' MapTests also calls this.
    ''' </summary>
    Friend Shared Function Filled(command As String, message As String, coords As String, vehicle As Boolean) As form
        Dim main As form = Global.AlroDex.My.Forms.form
        ' PerformClick raises Click only when the button can be selected, which needs a visible
        ' window, so the window is shown before any click.
        main.Show()
        main.command.Text = command
        main.message.Text = message
        main.coords.Text = coords
        main.televeh.Checked = vehicle
        Return main
    End Function

    <Fact>
    Public Sub GenerateMovesThePlayerOnly()
        Dim main As form = Filled("/home", "Welcome home", "1, 2, 3", False)
        main.Button1.PerformClick()
        ' With the vehicle box unchecked, the coords text "1, 2, 3" goes unchanged into a single
        ' SetPlayerPos call, and the lines are joined with vbCrLf.
        Assert.Equal(String.Join(vbCrLf,
            "if(strcmp(cmdtext, ""/home"", true) == 0)",
            "{",
            "    SetPlayerPos(playerid, 1, 2, 3);",
            "    SendClientMessage(playerid, 0x00FFFFAA, ""Welcome home"");",
            "    return 1;",
            "}"), main.Code.Text)
    End Sub

    <Fact>
    Public Sub GenerateMovesTheVehicleOfADriver()
        Dim main As form = Filled("/lv", "To Las Venturas", "1, 2, 3", True)
        main.Button1.PerformClick()
        ' With the vehicle box checked, the same coords appear twice: in SetVehiclePos for a
        ' driver, and in SetPlayerPos otherwise.
        Assert.Equal(String.Join(vbCrLf,
            "if(strcmp(cmdtext, ""/lv"", true) == 0)",
            "{",
            "    if(IsPlayerInAnyVehicle(playerid) && GetPlayerState(playerid) == PLAYER_STATE_DRIVER)",
            "    {",
            "        SetVehiclePos(GetPlayerVehicleID(playerid), 1, 2, 3);",
            "    }",
            "    else",
            "    {",
            "        SetPlayerPos(playerid, 1, 2, 3);",
            "    }",
            "    SendClientMessage(playerid, 0x00FFFFAA, ""To Las Venturas"");",
            "    return 1;",
            "}"), main.Code.Text)
    End Sub

    <Fact>
    Public Sub CopyPutsTheWholeCodeOnTheClipboard()
        Dim main As form = Filled("/home", "Welcome home", "1, 2, 3", False)
        main.Button1.PerformClick()
        ' Clears any selection so the last assert can only pass if Button2 selected the whole text
        ' itself.
        main.Code.Select(0, 0)
        ' Empties the clipboard first so text left there from an earlier run cannot satisfy the
        ' first assert.
        Clipboard.Clear()
        main.Button2.PerformClick()
        Assert.Equal(main.Code.Text, Clipboard.GetText())
        Assert.Equal(main.Code.Text, main.Code.SelectedText)
    End Sub

    <Fact>
    Public Sub HelpMenuShowsItsBoxes()
        Dim main As form = Filled("", "", "", False)
        Dim titles As New List(Of String)
        ' PerformClick blocks while a modal box is open, so this timer ticks inside the box's
        ' message loop and closes each box after recording its title; the asserted order is the
        ' order the menu items were clicked.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    ' Copied to a list because closing a form changes Application.OpenForms during
                    ' the loop.
                    For Each box As System.Windows.Forms.Form In Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                        ' Only windows shown with ShowDialog report Modal, so the main window is
                        ' left open.
                        If box.Modal Then titles.Add(box.Text) : box.Close()
                    Next
                End Sub
            timer.Start()
            main.InformationToolStripMenuItem.PerformClick()
            main.HelpToolStripMenuItem1.PerformClick()
        End Using
        Assert.Equal({"Information!", "Help!"}, titles)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindowAndEndsTheProgram()
        Dim main As form = Nothing
        Dim stillOpen As Boolean
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    ' The first tick runs once the program's message loop has started. A second
                    ' tick happens only if the loop is still running after Exit, and then the
                    ' window is disposed so Run returns and the test cannot hang.
                    If main Is Nothing Then
                        main = Global.AlroDex.My.Forms.form
                        main.ExitToolStripMenuItem.PerformClick()
                    Else
                        stillOpen = True
                        main.Dispose()
                    End If
                End Sub
            timer.Start()
            ' Blocks until the program's main window goes away.
            Global.AlroDex.My.MyProject.Application.Run(New String() {})
        End Using
        Assert.False(stillOpen)
        Assert.True(main.IsDisposed)
    End Sub
End Class
