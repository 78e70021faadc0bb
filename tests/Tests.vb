''' <summary>
''' Clicks through a Form1, saving and reloading a setup file and sending commands, then checks
''' control states and the lines a "log" file recorded; the exit code equals the failure count.
''' </summary>
Module Tests
    Sub Main()
        Dim failed = 0
        With New VC3.Form1
            .Show()
            .FileName = "setup"
            ' Mom replaces Latch, the two cmd5 clicks cancel out, and cmd3 is removed only after
            ' saving, so reloading restores it.
            Array.ForEach({.cmdONOFF, .cmdMom, .mnuSync, .cmd3, .cmd5, .cmd5, .cmdSave, .cmd3}, Sub(item) item.PerformClick())
            .OpenFile(.FileName)
            If Not .mnuMom.Checked Or .cmdLatch.Checked Or .lblSync.BackColor.Name <> "Lime" Then failed += 1
            Array.ForEach({.cmdDownload, .mnuRun, .cmdTO, .mnuNew, .cmdDownload, .cmdONOFF, .mnuExit}, Sub(item) item.PerformClick())
            Threading.Thread.Sleep(500)
            If Join(IO.File.ReadAllLines("log")) <> "SETUP Mom Sync 3 RUN TO SETUP Latch" Or Not .IsDisposed Then failed += 1
        End With
        Console.WriteLine($"{2 - failed} passed, {failed} failed")
        Environment.Exit(failed)
    End Sub
End Module
