Partial Class Form1
    ''' <summary>
    ''' Nothing means the setup is unsaved, so Save falls through to Save As.
    ''' </summary>
    Friend FileName As String
    ''' <summary>
    ''' Holds the captions of active options, one per line in a saved file.
    ''' </summary>
    Private Setup As List(Of String)
    ''' <summary>
    ''' Non-Nothing exactly while connected; each command below is skipped when it is Nothing.
    ''' </summary>
    Private Writer As IO.StreamWriter

    Private Sub Form1_Load() Handles MyBase.Load
        OpenFile(Nothing)
    End Sub

    Friend Sub OpenFile(name As String)
        FileName = name
        ' A new setup starts with only the Latch mode.
        Setup = If(name Is Nothing, {"Latch"}, IO.File.ReadAllLines(name)).ToList
        ShowSetup()
    End Sub

    Private Sub ShowSetup()
        ' State is matched by caption, so a menu item and button sharing a caption always agree.
        For Each item In {mnuTTL, mnuLatch, mnuMom, mnuLoopEn, mnuReturn, mnuSync, mnuTrigger, cmdTTL, cmdLatch, cmdMom, cmdLoop, cmdReturn}
            item.Checked = Setup.Contains(item.Text)
        Next
        For Each item As Control In Panel1.Controls
            item.BackColor = If(Setup.Contains(item.Text), Color.Lime, SystemColors.Control)
        Next
    End Sub

    Private Sub Toggle(sender, e) Handles mnuTTL.Click, mnuLatch.Click, mnuMom.Click, cmdTTL.Click, cmdLatch.Click, cmdMom.Click,
            mnuLoopEn.Click, mnuReturn.Click, mnuSync.Click, mnuTrigger.Click, cmdLoop.Click, cmdReturn.Click,
            cmd1.Click, cmd2.Click, cmd3.Click, cmd4.Click, cmd5.Click, cmd6.Click, cmd7.Click, cmd8.Click
        Dim word As String = sender.Text, modes = {"TTL", "Latch", "Mom"}
        If modes.Contains(word) Then Setup.RemoveAll(AddressOf modes.Contains)
        ' Other options toggle: a second click removes what the first added.
        If Not Setup.Remove(word) Then Setup.Add(word)
        ShowSetup()
    End Sub

    Private Sub RunCommand(sender, e) Handles mnuNew.Click, cmdNew.Click, mnuOpen.Click, cmdOpen.Click,
            mnuSave.Click, cmdSave.Click, mnuSaveAs.Click, mnuExit.Click, mnuHelp.Click,
            cmdONOFF.Click, cmdDownload.Click, mnuRun.Click, cmdPlay.Click, cmdTO.Click
        ' Dispatch is by caption text, so renaming a caption silently disables its command.
        Select Case sender.Text
            Case "New" : OpenFile(Nothing)
            Case "Open" : If OFD1.ShowDialog = DialogResult.OK Then OpenFile(OFD1.FileName)
            Case "Save" : If FileName Is Nothing Then mnuSaveAs.PerformClick() Else IO.File.WriteAllLines(FileName, Setup)
            ' Both statements run only on OK; with FileName now set, Save writes directly.
            Case "Save As" : If SFD1.ShowDialog = DialogResult.OK Then FileName = SFD1.FileName : mnuSave.PerformClick()
            Case "Exit" : Close()
            Case "Help" : MsgBox("VC3, eight-valve controller. Command line: VC3 ADDRESS")
            Case "On/Off"
                Try
                    If Writer Is Nothing Then
                        ' The address comes from the command line; AutoFlush sends each line
                        ' immediately.
                        Writer = New IO.StreamWriter(New Net.Sockets.TcpClient(Command(), 5000).GetStream) With {.AutoFlush = True}
                    Else
                        Writer.Close()
                        Writer = Nothing
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                ' Reflects the real connection state even when connecting failed.
                cmdONOFF.Checked = Writer IsNot Nothing
            ' For example, Setup {Mom, Sync, 3} sends "SETUP Mom Sync 3".
            Case "Download" : Writer?.WriteLine("SETUP " & Join(Setup.ToArray))
            Case "Run", "Play" : Writer?.WriteLine("RUN")
            Case "TO" : Writer?.WriteLine("TO")
        End Select
    End Sub
End Class
