Imports System.Windows.Forms

Public Class DwgProcessTests

    ''' <summary>
    ''' Walks the control tree depth first, each child followed by its own descendants, so controls
    ''' nested inside tab pages, panels and tool strips are all found.
    ''' </summary>
    Private Shared Function Descendants(Ctl As Control) As IEnumerable(Of Control)
        Return Ctl.Controls.Cast(Of Control).SelectMany(Function(Chl) {Chl}.Concat(Descendants(Chl)))
    End Function

    <Fact>
    Public Sub DwgProcessOpensTheDialogAndExitClosesIt()
        ' These are set by the timer's handler and checked after Enter returns; they stay Nothing
        ' or zero if the dialog was never read.
        Dim Tabs As String() = Nothing, Procs, Btns, Imgs As Integer
        ' A Windows Forms timer ticks only while a message loop runs, such as the one the dialog
        ' runs while it shows, so the handler can act on the open dialog.
        Dim Tmr As New Timer With {.Interval = 100}
        ' Once the dialog shows, read it, then press Exit.
        AddHandler Tmr.Tick,
            Sub()
                Dim Frm As Form = Application.OpenForms.OfType(Of DwgProcess).FirstOrDefault
                ' Ticks that come before the dialog is visible are skipped, and the timer keeps
                ' ticking.
                If Frm Is Nothing OrElse Not Frm.Visible Then Return
                ' The timer is stopped first so that no later tick reads the dialog or presses
                ' Exit again while the dialog closes.
                Tmr.Stop()
                Dim Ctls As List(Of Control) = Descendants(Frm).ToList
                Tabs = Ctls.OfType(Of TabControl).Single.TabPages.Cast(Of TabPage).Select(Function(Pg) Pg.Text).ToArray
                Procs = Ctls.OfType(Of ComboBox).Single(Function(Cmb) Cmb.Name = "CmdNam").Items.Count
                Dim Items As List(Of ToolStripButton) = Ctls.OfType(Of ToolStrip).SelectMany(Function(Bar) Bar.Items.OfType(Of ToolStripButton)).ToList
                Btns = Items.Count
                Imgs = Items.Where(Function(Btn) Btn.Image IsNot Nothing).Count
                ' Pressing Exit closes the dialog, which lets Enter return its output.
                Ctls.OfType(Of Button).Single(Function(Btn) Btn.Text = "Exit").PerformClick()
            End Sub
        Tmr.Start()
        Dim Out As String = New Session().Enter("DwgProcess")
        Assert.Equal({"Blocks", "Delete", "Extract", "Layer", "PropSet", "Purge", "Redefine", "Rename", "Repath", "Replace",
                      "SetVar", "States", "Tables"}, Tabs)
        Assert.Equal(12, Procs)
        Assert.Equal(41, Btns)
        Assert.Equal(41, Imgs)
        ' The output holds only the echoed command and the next prompt, so the dialog wrote
        ' nothing to the command line.
        Assert.Matches("Command: DwgProcess\nCommand: \n$", Out)
    End Sub
End Class
