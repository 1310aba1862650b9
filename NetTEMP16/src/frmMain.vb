''' <summary>
''' An MDI parent window that opens one frmTEMPerHUM16 child as soon as it loads, and opens another
''' on each New Item menu click; the exit menu item ends the whole application.
''' </summary>
Public Class frmMain
    Private Sub ExiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExiteToolStripMenuItem.Click

        Application.Exit()
    End Sub
    Private Sub NewItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewItemToolStripMenuItem.Click
        Dim frmNewitem As New frmTEMPerHUM16
        frmNewitem.MdiParent = Me
        frmNewitem.Show()
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim frmNewitem As New frmTEMPerHUM16
        frmNewitem.MdiParent = Me
        frmNewitem.Show()

    End Sub
End Class
