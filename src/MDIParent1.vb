''' <summary>
''' Main window. It holds the worksheet and the chart as MDI children and opens the other windows
''' from its menu.
''' </summary>
Public Class MDIParent1

    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = str_versie
        ' The worksheet goes first: its Load fills tabellen, which a click on the chart writes into.
        My.Forms.werkblad.MdiParent = Me
        My.Forms.werkblad.Show()
        My.Forms.grafiek.MdiParent = Me
        My.Forms.grafiek.Show()
        My.Forms.grafiek.SetBounds(0, 0, 1040, 470)
        My.Forms.werkblad.SetBounds(0, 470, 1040, 240)
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        My.Forms.werkblad.load_file()
        ' The chart's timer_load draws the loaded points once.
        flag_loadfile = True
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        My.Forms.werkblad.save_file()
    End Sub

    Private Sub AirUnitsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirUnitsToolStripMenuItem.Click
        Dim f As New Form3
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub MixairUnitsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MixairUnitsToolStripMenuItem.Click
        Dim f As New Form4
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub HelpMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenu.Click
        Select Case taal
            Case 0
                Dim f As New Form5
                f.Show()
            Case 1
                Dim f As New Form6
                f.Show()
            Case 2
                Dim f As New Form7
                f.Show()
        End Select
    End Sub

End Class
