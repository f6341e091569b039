<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("New Channels")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Business News")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Educational")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Entertainment")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Government")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sports")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kids")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lifestyle")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Movies")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Music")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("News (Live)")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("News (Vod)")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Religious")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Weather")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Shopping")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Webcam Streams")
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.trvst = New System.Windows.Forms.TreeView()
        Me.SkinCrafter1 = New DMSoft.SkinCrafter()
        Me.Panel1.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Panel1.Location = New System.Drawing.Point(-1, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(632, 336)
        Me.Panel1.TabIndex = 0
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(632, 336)
        Me.AxWindowsMediaPlayer1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.trvst)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(486, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(243, 333)
        Me.Panel2.TabIndex = 1
        '
        'trvst
        '
        Me.trvst.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvst.Location = New System.Drawing.Point(0, 0)
        Me.trvst.Name = "trvst"
        TreeNode1.Name = "Node1"
        TreeNode1.Text = "New Channels"
        TreeNode2.Name = "Node2"
        TreeNode2.Text = "Business News"
        TreeNode3.Name = "Node3"
        TreeNode3.Text = "Educational"
        TreeNode4.Name = "Node4"
        TreeNode4.Text = "Entertainment"
        TreeNode5.Name = "Node5"
        TreeNode5.Text = "Government"
        TreeNode6.Name = "Node6"
        TreeNode6.Text = "Sports"
        TreeNode7.Name = "Node7"
        TreeNode7.Text = "Kids"
        TreeNode8.Name = "Node8"
        TreeNode8.Text = "Lifestyle"
        TreeNode9.Name = "Node9"
        TreeNode9.Text = "Movies"
        TreeNode10.Name = "Node10"
        TreeNode10.Text = "Music"
        TreeNode11.Name = "Node11"
        TreeNode11.Text = "News (Live)"
        TreeNode12.Name = "Node12"
        TreeNode12.Text = "News (Vod)"
        TreeNode13.Name = "Node13"
        TreeNode13.Text = "Religious"
        TreeNode14.Name = "Node14"
        TreeNode14.Text = "Weather"
        TreeNode15.Name = "Node15"
        TreeNode15.Text = "Shopping"
        TreeNode16.Name = "Node16"
        TreeNode16.Text = "Webcam Streams"
        Me.trvst.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16})
        Me.trvst.Size = New System.Drawing.Size(243, 333)
        Me.trvst.TabIndex = 0
        '
        'SkinCrafter1
        '
        Me.SkinCrafter1.SkinFile = "Glass_alpha.skf"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 333)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.Text = "TV Free Watch"
        Me.Panel1.ResumeLayout(False)
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents trvst As System.Windows.Forms.TreeView
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents SkinCrafter1 As DMSoft.SkinCrafter

End Class
