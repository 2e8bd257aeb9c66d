''' <summary>
''' Converts pixel positions on the map image to world coordinates by centring on pixel 250, scaling
''' by 12 and flipping Y, so pixel (260, 240) becomes (120, 120). Hovering updates coordsxy;
''' clicking writes "x, y, 15.0" into the form's coords box and hides the window.
''' </summary>
Public Class Map

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove

        coordsxy.Text = ConvertCoords(e.Location).ToString()
    End Sub
    Private Sub PictureBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseClick

        form.coords.Text = ConvertCoordX(e.X) & ", " & ConvertCoordY(e.Y) & ", " & "15.0"
        Me.Visible = False
    End Sub
    Private Function ConvertCoordX(ByVal P As Integer) As Integer

        Return (P - 250) * 12
    End Function
    Private Function ConvertCoordY(ByVal P As Integer) As Integer

        Return (250 - P) * 12
    End Function
    Private Function ConvertCoords(ByVal P As Point) As Point

        Return New Point((P.X - 250) * 12, (250 - P.Y) * 12)
    End Function
End Class
