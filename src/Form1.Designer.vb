<Microsoft.VisualBasic.CompilerServices.DesignerGenerated>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents niVC3 As System.Windows.Forms.NotifyIcon
    Friend WithEvents cmdTTL As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdLatch As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdMom As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdDownload As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTTL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdONOFF As System.Windows.Forms.ToolStripButton
    Friend WithEvents OFD1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SFD1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cmdPlay As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdLoop As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdTO As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmd5 As System.Windows.Forms.Button
    Friend WithEvents cmd4 As System.Windows.Forms.Button
    Friend WithEvents cmd6 As System.Windows.Forms.Button
    Friend WithEvents cmd3 As System.Windows.Forms.Button
    Friend WithEvents cmd7 As System.Windows.Forms.Button
    Friend WithEvents cmd1 As System.Windows.Forms.Button
    Friend WithEvents cmd8 As System.Windows.Forms.Button
    Friend WithEvents cmd2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblTrigger As System.Windows.Forms.Label
    Friend WithEvents lblSync As System.Windows.Forms.Label
    Friend WithEvents cmdReturn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuReturn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLoopEn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSync As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTrigger As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator

    Private Sub InitializeComponent()
        MenuStrip1 = New MenuStrip
        FileToolStripMenuItem = MenuStrip1.Items.Add("File")
        mnuTools = MenuStrip1.Items.Add("Tools")
        mnuHelp = MenuStrip1.Items.Add("Help")
        With FileToolStripMenuItem.DropDownItems
            mnuNew = .Add("New") : mnuOpen = .Add("Open") : mnuSave = .Add("Save") : mnuSaveAs = .Add("Save As")
            ToolStripMenuItem1 = .Add("-") : mnuExit = .Add("Exit")
        End With
        With mnuTools.DropDownItems
            mnuTTL = .Add("TTL") : mnuLatch = .Add("Latch") : mnuMom = .Add("Mom")
            ToolStripSeparator5 = .Add("-") : mnuRun = .Add("Run") : mnuLoopEn = .Add("Loop")
            mnuReturn = .Add("Return") : mnuSync = .Add("Sync") : mnuTrigger = .Add("Trigger")
        End With
        ToolStrip1 = New ToolStrip
        With ToolStrip1.Items
            cmdNew = .Add("New") : cmdOpen = .Add("Open") : cmdSave = .Add("Save")
            ToolStripSeparator1 = .Add("-") : cmdONOFF = .Add("On/Off") : cmdDownload = .Add("Download")
            ToolStripSeparator2 = .Add("-") : cmdTTL = .Add("TTL") : cmdLatch = .Add("Latch") : cmdMom = .Add("Mom")
            ToolStripSeparator3 = .Add("-") : cmdPlay = .Add("Play") : cmdLoop = .Add("Loop") : cmdTO = .Add("TO")
            ToolStripSeparator4 = .Add("-") : cmdReturn = .Add("Return")
        End With
        cmd1 = New Button : cmd2 = New Button : cmd3 = New Button : cmd4 = New Button
        cmd5 = New Button : cmd6 = New Button : cmd7 = New Button : cmd8 = New Button
        lblTrigger = New Label With {.Text = "Trigger"}
        lblSync = New Label With {.Text = "Sync"}
        Panel1 = New FlowLayoutPanel With {.Dock = DockStyle.Fill}
        Panel1.Controls.AddRange({cmd1, cmd2, cmd3, cmd4, cmd5, cmd6, cmd7, cmd8, lblTrigger, lblSync})
        For valve = 1 To 8
            Panel1.Controls(valve - 1).Text = valve
        Next
        niVC3 = New NotifyIcon With {.Text = "VC3", .Icon = Icon, .Visible = True}
        OFD1 = New OpenFileDialog
        SFD1 = New SaveFileDialog
        Controls.AddRange({Panel1, ToolStrip1, MenuStrip1})
        Text = "VC3"
        ClientSize = New Size(660, 120)
    End Sub

End Class
