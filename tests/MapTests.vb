Imports System.Reflection

''' <summary>
''' Opens the map from the main window and checks how pointer moves and clicks on the picture feed
''' back into the main window's coords.
''' </summary>
Public Class MapTests

    ' Raises a mouse event on the map the way a real pointer does, through the control's own
    ' protected OnMouseMove or OnMouseClick.
    Private Shared Sub Mouse(map As Map, handler As String, x As Integer, y As Integer)
        ' Looks the protected handler up on Control and calls it on PictureBox1 with a single
        ' left-button press at (x, y) and no wheel delta.
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(map.PictureBox1, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    <Fact>
    Public Sub MapButtonShowsTheMap()
        Dim main As form = FormTests.Filled("", "", "", False)
        main.Button3.PerformClick()
        Dim map As Map = Global.AlroDex.My.Forms.Map
        Assert.True(map.Visible)
        ' Checks that the image really is 500 by 500 pixels.
        Assert.Equal(New Size(500, 500), map.PictureBox1.Image.Size)
        Assert.StartsWith("Click on the map where you wish the teleport", map.RichTextBox1.Text)
        Assert.Equal("Coords", map.textlabel1.Text)
    End Sub

    <Fact>
    Public Sub MovingOverTheMapShowsWorldCoords()
        FormTests.Filled("", "", "", False).Button3.PerformClick()
        Dim map As Map = Global.AlroDex.My.Forms.Map
        Mouse(map, "OnMouseMove", 300, 200)
        ' A pointer at (300, 200) is shown in Point's "{X=…,Y=…}" text form as world X 600, Y 600.
        Assert.Equal("{X=600,Y=600}", map.coordsxy.Text)
    End Sub

    <Fact>
    Public Sub ClickingTheMapPicksCoordsForGenerate()
        Dim main As form = FormTests.Filled("/home", "Welcome home", "1, 2, 3", False)
        main.Button3.PerformClick()
        Dim map As Map = Global.AlroDex.My.Forms.Map
        Mouse(map, "OnMouseClick", 300, 200)
        ' Clicking at the same spot writes "600, 600, 15.0" into the main window and hides the
        ' map.
        Assert.Equal("600, 600, 15.0", main.coords.Text)
        Assert.False(map.Visible)

        main.Button3.PerformClick()
        ' Reopening shows the same hidden instance rather than a new one.
        Assert.Same(map, Global.AlroDex.My.Forms.Map)
        Assert.True(map.Visible)
        main.Button1.PerformClick()
        ' Generate pastes the picked coords unchanged.
        Assert.Contains("SetPlayerPos(playerid, 600, 600, 15.0);", main.Code.Text)
    End Sub
End Class
