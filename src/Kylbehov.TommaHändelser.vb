' Gives the Kylbehov form two event handlers, one for Avfrostval's checked-state changes and one
' for clicks on MainMenu1 items; both bodies are empty.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Kylbehov
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so any code added here must read
    ''' Avfrostval.Checked.
    ''' </summary>
    Private Sub Avfrostval_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Avfrostval.CheckedChanged

    End Sub

    ''' <summary>
    ''' e.ClickedItem tells which menu item was clicked.
    ''' </summary>
    Private Sub MainMenu1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MainMenu1.ItemClicked

    End Sub
End Class
