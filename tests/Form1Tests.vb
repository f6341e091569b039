''' <summary>
''' Drives Form1 through its visible behaviour: startup, the channel tree read from channels.txt,
''' playing a selected channel, and panel layout on resize. Most tests open a new form with
''' OpenForm1, which shows it so Load has run before any check. The startup test goes through the
''' application's Run instead. Run blocks until the main form closes, so a timer inspects and closes
''' that form from inside the message loop.
''' </summary>
Public Class Form1Tests

    Private Shared Function OpenForm1() As OnlineTV.Form1
        Dim form As New OnlineTV.Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsCategoriesAndEndsWhenItCloses()
        Dim app = OnlineTV.My.MyProject.Application
        Dim title As String = Nothing, categories As Integer, skinFile As String = Nothing
        Dim timer As New Timer With {.Interval = 500}
        AddHandler timer.Tick, Sub()
                                   ' Stopping first keeps the tick from firing again while the
                                   ' form closes.
                                   timer.Stop()
                                   Dim main As OnlineTV.Form1 = app.ApplicationContext.MainForm
                                   title = main.Text
                                   categories = main.trvst.Nodes.Count
                                   skinFile = main.SkinCrafter1.SkinFile
                                   main.Close()
                               End Sub
        timer.Start()
        app.Run(New String() {})
        Assert.Equal("TV Free Watch", title)
        Assert.Equal(16, categories)
        Assert.Equal("Glass_alpha.skf", skinFile)
        Assert.True(app.SaveMySettingsOnExit)
    End Sub

    <Fact>
    Public Sub LoadPutsEachListedChannelUnderItsCategoryWithItsUrl()
        Using form = OpenForm1()
            Dim lines = IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "channels.txt"))
            Assert.NotEmpty(lines)
            For Each line In lines
                ' Each line is category|channel|URL, and parts(1) is looked up as the child node's
                ' key.
                Dim parts = line.Split("|"c)
                Dim category = form.trvst.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = parts(0))
                Assert.Equal(parts(2), category.Nodes(parts(1)).Tag)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SelectingAChannelPlaysItsUrlAndACategoryPlaysNothing()
        Using form = OpenForm1()
            Dim sports = form.trvst.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "Sports")
            form.trvst.SelectedNode = sports.Nodes(0)
            Assert.Equal(sports.Nodes(0).Tag, form.AxWindowsMediaPlayer1.URL)
            form.trvst.SelectedNode = sports
            ' Selecting a category node must leave the player's URL as Nothing.
            Assert.Null(form.AxWindowsMediaPlayer1.URL)
        End Using
    End Sub

    <Fact>
    Public Sub ResizeGivesThePlayerPanelTheTreeHeightAndTheWidthBesideIt()
        Using form = OpenForm1()
            form.Size = New System.Drawing.Size(900, 500)
            Assert.Equal(form.Panel2.Height, form.Panel1.Height)
            ' For example, a client width of 884 and a Panel2 width of 200 give 884 - 202 = 682
            ' for Panel1.
            Assert.Equal(form.ClientSize.Width - (form.Panel2.Width + 2), form.Panel1.Width)
            Assert.InRange(form.Panel1.Right, 0, form.Panel2.Left)
        End Using
    End Sub
End Class
