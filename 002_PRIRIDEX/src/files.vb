' Builds one coloured tile per *.ibbe XML file in the Apps folder and stacks the tiles down the
' form. Each file is read as XML, where the Name element sets the panel name and label text and
' the TileR, TileG and TileB elements set the background colour. newPos is shared across files and
' moves the next tile down 128 pixels.
Imports System.IO
Imports System.Xml
Public Class files
    Dim newPanel As New Panel
    Dim newLabel As New Label
    Dim newPos As Integer = 0
    Private Sub files_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both this path and the one built for reading are relative to the current directory.
        Dim dirInfo As New IO.DirectoryInfo(Path.GetFullPath("Apps"))
        Dim appFiles As FileInfo() = dirInfo.GetFiles("*.ibbe")
        For Each file As FileInfo In appFiles
            Dim contents As String = My.Computer.FileSystem.ReadAllText("Apps\" & file.Name)
            Dim schemereader As XmlReader = XmlReader.Create(New StringReader(contents))
            newLabel = New Label
            newPanel = New Panel
            ' The tile is placed before its Name element bumps newPos, so the first tile sits at y
            ' = 0 and the second at y = 128.
            newPanel.Location = New Point(0, newPos)
            Dim r As Integer
            Dim g As Integer
            Dim b As Integer
            Dim tilename As String
            While schemereader.Read
                Select Case schemereader.NodeType
                    Case XmlNodeType.Element
                        Select Case schemereader.Name
                            Case "Name"
                                tilename = schemereader.ReadString
                                ' Adding the offset gives each panel its own name even when two
                                ' files share a tile name, for example "Mail0" and "Mail128".
                                newPanel.Name = tilename & newPos
                                newPos += 128
                                newLabel.Text = tilename
                            Case "TileR"
                                ' Each channel element recolours the panel using the channels read
                                ' so far. The text must convert to an integer from 0 to 255, or
                                ' FromArgb throws.
                                r = schemereader.ReadString
                                newPanel.BackColor = Color.FromArgb(r, 0, 0)
                            Case "TileG"
                                g = schemereader.ReadString
                                newPanel.BackColor = Color.FromArgb(r, g, 0)
                            Case "TileB"
                                b = schemereader.ReadString
                                newPanel.BackColor = Color.FromArgb(r, g, b)

                        End Select
                End Select
            End While
            ' Tiles are 120 pixels high with a step of 128, which leaves an 8-pixel gap between
            ' them.
            newPanel.Size = New Size(248, 120)
            newPanel.TabIndex = 0
            newPanel.Controls.Add(newLabel)
            newLabel.AutoSize = True
            newLabel.ForeColor = Color.White
            newLabel.Location = New Point(15, 100)
            newLabel.Size = New Size(39, 13)
            newLabel.Name = "namelbl"
            Me.Controls.Add(newPanel)
        Next
    End Sub
End Class
