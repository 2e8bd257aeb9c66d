' The windows are the program's own default instances (My.Forms), one set per thread, so the
' tests run one after another and each sets every field it reads.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests

    Friend Shared Function Filled(command As String, message As String, coords As String, vehicle As Boolean) As form
        Dim main As form = Global.AlroDex.My.Forms.form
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
        Assert.Equal(String.Join(vbCrLf,
            "if(strcmp(cmdtext, ""/home"", true) == 0)",
            "{",
            "    SetPlayerPos(playerid, 1, 2, 3);",
            "    SendClientMessage(playerid, 0x00FFFFAA, ""Welcome home"");",
            "    return 1;",
            "}"), main.Code.Text)
    End Sub
End Class
