''' <summary>
''' Builds the text of a script command handler from the command, coords and message boxes and shows
''' it in Code. Button1 assembles the handler, and the televeh check box decides whether a driver
''' branch that moves the vehicle is included. Button2 copies the result to the clipboard. Button3
''' opens Map, whose click writes coordinates into coords, so picking a point must come before
''' generating for it to appear.
''' </summary>
Public Class form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If televeh.Checked = True Then
            ' Each doubled quote inside a literal yields one quote character, so command.Text
            ' lands in the output wrapped in quotes.
            Dim condition As String = "if(strcmp(cmdtext, " + """" + command.Text + """" + ", true) == 0)"
            ' coords.Text is inserted verbatim as the argument list, so it must already hold
            ' comma-separated x, y, z values such as a Map click produces.
            Dim moveVehicle As String = "        SetVehiclePos(GetPlayerVehicleID(playerid), " + coords.Text + ");"
            Dim movePlayer As String = "        SetPlayerPos(playerid, " + coords.Text + ");"
            Dim sendMessage As String = "    SendClientMessage(playerid, 0x00FFFFAA, " + """" + message.Text + """" + ");"
            ' The vehicle moves only when the player is the driver; otherwise only the player
            ' moves.
            Code.Text = condition + vbCrLf + "{" + vbCrLf + "    if(IsPlayerInAnyVehicle(playerid) && GetPlayerState(playerid) == PLAYER_STATE_DRIVER)" + vbCrLf + "    {" + vbCrLf + moveVehicle + vbCrLf + "    }" + vbCrLf + "    else" + vbCrLf + "    {" + vbCrLf + movePlayer + vbCrLf + "    }" + vbCrLf + sendMessage + vbCrLf + "    return 1;" + vbCrLf + "}"
        Else
            Dim condition As String = "if(strcmp(cmdtext, " + """" + command.Text + """" + ", true) == 0)"
            ' Here the position line sits one indent shallower because it is not nested in an
            ' if/else.
            Dim movePlayer As String = "    SetPlayerPos(playerid, " + coords.Text + ");"
            Dim sendMessage As String = "    SendClientMessage(playerid, 0x00FFFFAA, " + """" + message.Text + """" + ");"
            Code.Text = condition + vbCrLf + "{" + vbCrLf + movePlayer + vbCrLf + sendMessage + vbCrLf + "    return 1;" + vbCrLf + "}"
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        MsgBox("Put your infomation into the form!" + vbCrLf + "All the Fields are requited to make this script work!" + vbCrLf + "Hit the generate button and highlight the code! Use CTRL+C" + vbCrLf + "to copy the code and CTRL+V to post into your script", MsgBoxStyle.OkOnly, "Help!")
    End Sub

    Private Sub InformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationToolStripMenuItem.Click
        MsgBox("Zenbevio's Teleport Code Generator v4.0" + vbCrLf + "Visit http://www.samptools.example/home/" + vbCrLf + "Credit to Dustrunner for figuring out "" Character code", MsgBoxStyle.OkOnly, "Information!")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' SelectAll must come first because Copy takes only the current selection.
        Code.SelectAll()
        Code.Copy()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Map.Visible = True
    End Sub

    Private Sub form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
