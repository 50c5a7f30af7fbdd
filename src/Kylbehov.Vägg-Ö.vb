' Computes heat-load figures on a form: one per wall from a value difference times a VGT value and
' the wall's dimensions, a lighting value averaged over 24 hours, and a sum of other loads. Vägg1
' and Vägg2 multiply by Längd and Höjd, while Vägg3 and Vägg4 use Bredd and Höjd. Yta and
' Övrigvärme reject typed characters; their TextChanged handlers recompute Belyseffekt or call
' Summanetto instead. Each calculation routine catches conversion error 13 with a prompt to check
' the values and resumes at the next statement.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports Artinsoft.VB6.Utils
Partial Friend Class Kylbehov
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Omgvägg2 to Omgvägg4 hold the values from which Rumtemp is subtracted in Vägg2 to Vägg4.
    ''' </summary>
    Public WithEvents Omgvägg4 As System.Windows.Forms.TextBox
    Public WithEvents Omgvägg3 As System.Windows.Forms.TextBox
    Public WithEvents Omgvägg2 As System.Windows.Forms.TextBox
    Public WithEvents Människor As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Fläktmotorer, Avfrostv and Människor are added to Belyseffekt by Övrigvärmeavg.
    ''' </summary>
    Public WithEvents Fläktmotorer As System.Windows.Forms.TextBox
    Public WithEvents Avfrostv As System.Windows.Forms.TextBox
    Public WithEvents Belyseffekt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Belystid is divided by 24 when Belyseffekt is derived from Yta.
    ''' </summary>
    Public WithEvents Belystid As System.Windows.Forms.TextBox

    Private Sub Vägg1()
        Dim Feltext As String = ""
        On Error GoTo felet
        ' Returns while any input is empty or only a partly typed negative number such as "-" or
        ' "-,", because CDbl would raise error 13 on these.
        If Rumtemp.Text = "" Or Rumtemp.Text = "-," Or VGT1.Text = "" Or Omgvägg1.Text = "" Or Omgvägg1.Text = "-" Or Omgvägg1.Text = "-," Or Längd.Text = "" Or Höjd.Text = "" Or Rumtemp.Text = "-" Then Exit Sub
        ' Example: Omgvägg1 30, Rumtemp 2, VGT1 0,5, Längd 10, Höjd 4 gives 0,001 × 28 × 0,5 × 10
        ' × 4 = 0,56. The result is negative when Omgvägg1 is below Rumtemp. "#0.0##" always shows
        ' at least one decimal, unlike the other walls' "#0.###".
        QVägg1.Text = Format((0.001 * (CDbl(Omgvägg1.Text) - CDbl(Rumtemp.Text)) * CDbl(VGT1.Text) * CDbl(Längd.Text) * CDbl(Höjd.Text)), "#0.0##")
        Exit Sub

' If CDbl fails, Resume Next continues at Exit Sub, so QVägg1 keeps its previous text.
felet:
        If Err.Number = 13 Then
            MessageBox.Show("Fel, kontrollera inslagna värden", Application.ProductName)
            Resume Next
        End If

        ' Str puts a leading space before a non-negative number, which separates it from "#".
        Feltext = "Oväntat fel #" & Str(Err.Number) & Err.Description
        MessageBox.Show(Feltext, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Resume Next

    End Sub

    Private Sub Vägg2()
        Dim Feltext As String = ""
        On Error GoTo felet
        If Rumtemp.Text = "" Or Rumtemp.Text = "-," Or VGT2.Text = "" Or Omgvägg2.Text = "-" Or Omgvägg2.Text = "-," Or Omgvägg2.Text = "" Or Längd.Text = "" Or Höjd.Text = "" Or Rumtemp.Text = "-" Then Exit Sub
        QVägg2.Text = Format((0.001 * (CDbl(Omgvägg2.Text) - CDbl(Rumtemp.Text)) * CDbl(VGT2.Text) * CDbl(Längd.Text) * CDbl(Höjd.Text)), "#0.###")
        Exit Sub

felet:
        If Err.Number = 13 Then
            MessageBox.Show("Fel, kontrollera inslagna värden", Application.ProductName)
            Resume Next
        End If

        Feltext = "Oväntat fel #" & Str(Err.Number) & Err.Description
        MessageBox.Show(Feltext, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Resume Next
    End Sub

    Private Sub Vägg3()
        Dim Feltext As String = ""
        On Error GoTo felet
        koll = Rumtemp.Text
        If Rumtemp.Text = "" Or Rumtemp.Text = "-," Or VGT3.Text = "" Or Omgvägg3.Text = "-" Or Omgvägg3.Text = "-," Or Omgvägg3.Text = "" Or Bredd.Text = "" Or Höjd.Text = "" Or Rumtemp.Text = "-" Then Exit Sub
        ' Example: Omgvägg3 22, Rumtemp 2, VGT3 0,4, Höjd 3, Bredd 6 gives 0,001 × 20 × 0,4 × 3 ×
        ' 6 = 0,144.
        QVägg3.Text = Format((0.001 * (CDbl(Omgvägg3.Text) - CDbl(Rumtemp.Text)) * CDbl(VGT3.Text) * CDbl(Höjd.Text) * CDbl(Bredd.Text)), "#0.###")
        Exit Sub

felet:
        If Err.Number = 13 Then
            MessageBox.Show("Fel, kontrollera inslagna värden", Application.ProductName)
            Resume Next
        End If

        Feltext = "Oväntat fel #" & Str(Err.Number) & Err.Description
        MessageBox.Show(Feltext, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Resume Next
    End Sub

    Private Sub Vägg4()
        Dim Feltext As String = ""
        On Error GoTo felet
        koll = Rumtemp.Text
        If Rumtemp.Text = "" Or Rumtemp.Text = "-," Or VGT4.Text = "" Or Omgvägg4.Text = "-" Or Omgvägg4.Text = "-," Or Omgvägg4.Text = "" Or Bredd.Text = "" Or Höjd.Text = "" Or Rumtemp.Text = "-" Then Exit Sub
        QVägg4.Text = Format((0.001 * (CDbl(Omgvägg4.Text) - CDbl(Rumtemp.Text)) * CDbl(VGT4.Text) * CDbl(Höjd.Text) * CDbl(Bredd.Text)), "#0.###")

        Exit Sub

felet:
        If Err.Number = 13 Then
            MessageBox.Show("Fel, kontrollera inslagna värden", Application.ProductName)
            Resume Next
        End If

        Feltext = "Oväntat fel #" & Str(Err.Number) & Err.Description
        MessageBox.Show(Feltext, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Resume Next

    End Sub
    Private Sub Yta_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Yta.TextChanged
        If isInitializingComponent Then
            Exit Sub
        End If
        ' Keep the current Belyseffekt when belysfast is "1", and wait until area, lighting and
        ' hours all hold numbers.
        If Not IsNumeric(Belystid.Text) Or Not IsNumeric(Belysning.Text) Or Yta.Text = "" Or belysfast = "1" Then Exit Sub

        ' With Option Strict Off, the text fields are converted to numbers implicitly. Example:
        ' Yta 50, Belysning 10, Belystid 12 gives 0,001 × 50 × 10 × 12 / 24 = 0,25.
        Belyseffekt.Text = StringsHelper.Format(0.001 * Yta.Text * Belysning.Text * Belystid.Text / 24, "#0.0##")
    End Sub
    Private Sub Yta_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Yta.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        ' Marking Delete as handled stops the key from being processed further, so it cannot clear
        ' this computed field.
        If KeyCode = System.Windows.Forms.Keys.Delete Then KeyCode = 35 : eventArgs.Handled = True

    End Sub
    Private Sub Yta_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Yta.KeyPress
        ' Keys.Return is 13, the same as the character code of Enter.
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Dim snatt As String = ""
        'Kolla om Enter har knappats
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            'Ja, null ut denna händelse, Det blipper inte (Beep) markören hoppar (eventArgs.Handled = True)
            KeyAscii = 0
        Else

            ' Every key other than Enter reaches this branch, Backspace included, so all typing is
            ' refused with this message.
            snatt = "Detta fält har fått sitt värde beräknat och får ej ändras."


            KeyAscii = 0
            MessageBox.Show(snatt, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        ' KeyChar becomes the null character, and Handled stops it from being inserted.
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub
    Private Sub Övrigvärme_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Övrigvärme.TextChanged
        If isInitializingComponent Then
            Exit Sub
        End If
        ' This also fires when Övrigvärmeavg writes its sum, so the net total follows each change
        ' of the other loads.
        Summanetto()
    End Sub
    Private Sub Övrigvärme_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Övrigvärme.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Dim Shift As Integer = eventArgs.KeyData \ &H10000
        ' Delete is blocked here for the same reason as in Yta_KeyDown.
        If KeyCode = System.Windows.Forms.Keys.Delete Then KeyCode = 35 : eventArgs.Handled = True
    End Sub
    Private Sub Övrigvärme_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Övrigvärme.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Dim snatt As String = ""

        'Kolla om Enter har knappats
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            'Ja, null ut denna händelse, Det blipper inte (Beep) markören hoppar (eventArgs.Handled = True)
            KeyAscii = 0
        Else
            ' Övrigvärme is shown only as a computed sum, so any typed character is refused.
            snatt = "Detta fält har fått sitt värde beräknat och får ej ändras."
            KeyAscii = 0
            MessageBox.Show(snatt, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub
    ''' <summary>
    ''' Sums the four other loads. ToDoubleSafe of an empty field gives 0, so a missing load counts as
    ''' zero. Example: 0,05 + 0,4 + 1,2 + 0,27 = 1,92.
    ''' </summary>
    Private Sub Övrigvärmeavg()
        Dim Feltext As String = ""
        ' Routes any error in the summing line to the same handler that the wall routines use.
        On Error GoTo felet
        Övrigvärme.Text = Format((StringsHelper.ToDoubleSafe(Belyseffekt.Text) + StringsHelper.ToDoubleSafe(Fläktmotorer.Text) + StringsHelper.ToDoubleSafe(Avfrostv.Text) + StringsHelper.ToDoubleSafe(Människor.Text)), "#0.0##")
        Exit Sub

felet:
        ' Error 13 is a type mismatch; the prompt asks the user to check the entered values, and
        ' execution resumes at Exit Sub.
        If Err.Number = 13 Then
            MessageBox.Show("Fel, kontrollera inslagna värden", Application.ProductName)
            Resume Next
        End If

        Feltext = "Oväntat fel #" & Str(Err.Number) & Err.Description
        MessageBox.Show(Feltext, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Resume Next
    End Sub
    ''' <summary>
    ''' Totalt changes trigger nothing in this class.
    ''' </summary>
    Private Sub Totalt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Totalt.TextChanged

    End Sub

    Private Sub Frame4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Frame4.Enter

    End Sub

End Class
