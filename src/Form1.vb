''' <summary>
''' Reads channels.txt on load and files each channel under the tree's top-level node whose text
''' matches its category, storing the stream URL in the node's Tag; selecting a node hands that Tag
''' to the media player as its URL.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadnodes()

    End Sub

    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Panel1.Height = Panel2.Height
        ' Fills the width beside Panel2, leaving a 2-pixel gap.
        Panel1.Width = Me.ClientSize.Width - (Panel2.Width + 2)
    End Sub
    Private Sub loadnodes()
        ' channels.txt beside the program: one channel a line, category text|channel name|stream URL.
        For Each line As String In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "channels.txt"))
            Dim parts() As String = line.Split("|"c)
            For Each category As TreeNode In trvst.Nodes
                ' Channels whose category matches no top-level node are skipped.
                If category.Text = parts(0) Then category.Nodes.Add(parts(1), parts(1)).Tag = parts(2)
            Next
        Next
    End Sub
    Private Sub trvst_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvst.AfterSelect
        AxWindowsMediaPlayer1.URL = trvst.SelectedNode.Tag
    End Sub
End Class
