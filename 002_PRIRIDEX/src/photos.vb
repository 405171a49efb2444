''' <summary>
''' Fills FlowL with one zoomed PictureBox for each .jpg file and then each .png file in the user's
''' Pictures folder, so JPEGs come before PNGs. Each box loads its image from the file path.
''' Clicking PictureBox2 closes the form.
''' </summary>
Public Class photos

    ''' <summary>
    ''' Overwritten with a fresh box on each loop pass, so it only refers to the last box added.
    ''' </summary>
    Private newPicB As New PictureBox
    Private newPos As Integer = 0

    Private Sub photos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Box heights derive from this. For example, a 400-pixel form gives FlowL 300 and each box
        ' 225.
        FlowL.Height = Me.Height * 3 / 4
        Dim dir = New IO.DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.MyPictures))

        Dim imgInfo() As IO.FileInfo = dir.GetFiles("*.jpg")
        For Each info As IO.FileInfo In imgInfo
            newPicB = New PictureBox
            newPicB.BackColor = Me.BackColor
            ' Sized to a third of the form's width.
            newPicB.Width = Me.Width / 3
            newPicB.ImageLocation = info.FullName
            newPicB.Height = FlowL.Height * 3 / 4
            newPicB.SizeMode = PictureBoxSizeMode.Zoom
            FlowL.Controls.Add(newPicB)
        Next

        Dim imgInfo2() As IO.FileInfo = dir.GetFiles("*.png")
        For Each info As IO.FileInfo In imgInfo2
            newPicB = New PictureBox
            newPicB.Location = New Point(0, newPos)
            newPicB.ImageLocation = info.FullName
            newPicB.BackColor = Me.BackColor
            newPicB.Width = Me.Width / 3
            newPicB.Height = FlowL.Height * 3 / 4
            newPicB.SizeMode = PictureBoxSizeMode.Zoom
            FlowL.Controls.Add(newPicB)
        Next
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Me.Close()
    End Sub
End Class
