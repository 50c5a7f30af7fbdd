' Keeps a table of goods and their physical data in an editable form. On load the fysikaliskadata
' table is filled through a table adapter, sorted by Vara and shown through a binding source. A
' search box narrows that binding source to names that start with the typed text, and a save
' button writes edits back through the same adapter. The numeric text boxes run KeyPress filters
' that admit digits, comma and backspace and turn a typed period into a comma. The newer boxes
' also move focus along a fixed chain when Enter is pressed. A shared default instance is created
' lazily, and the exit button hides the form rather than disposing it, so that instance is kept.
Option Explicit On
Option Strict On
Imports VB = Microsoft.VisualBasic
Imports Artinsoft.VB6.Gui
Partial Friend Class Databa2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The TextChanged handlers leave at once while this is True, so text set during control setup
    ''' does not reach their bodies.
    ''' </summary>
    Private isInitializingComponent As Boolean

#Region "Upgrade Support "
    ''' <summary>
    ''' The one shared form handed out by DefInstance; it is replaced when it is Nothing or
    ''' disposed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As Databa2
    ''' <summary>
    ''' True only while the DefInstance getter is constructing a new form.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' The getter creates the form on first access and again after the previous one was disposed,
    ''' so it never returns Nothing or a disposed form. The setter stores whatever is assigned, and
    ''' the getter checks that value on the next read.
    ''' </summary>
    Public Shared Property DefInstance() As Databa2
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Databa2()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As Databa2)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Records this form as ActivateHelper's active form, and skips the write when it is already
    ''' the recorded one.
    ''' </summary>
    Private Sub Databa2_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        If ActivateHelper.myActiveForm Is eventSender Then Exit Sub
        ActivateHelper.myActiveForm = CType(eventSender, System.Windows.Forms.Form)
    End Sub

    ''' <summary>
    ''' Asks a Yes/No question with No as the default button. The MsgBoxResult is cast to
    ''' DialogResult, and the cast works because both enums give Yes the same numeric value.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim Title, Message As String
        Dim Style As MsgBoxStyle, Response As System.Windows.Forms.DialogResult
 
        Title = "Ta bort markerad vara" ' Set title.
        Message = "Vill du ta bort den valda varan ?" ' Set message.
        Style = MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2 ' Define buttons.

        ' Display message.
        Response = CType(MsgBox(Message, Style, Title), DialogResult)
        If Response = System.Windows.Forms.DialogResult.Yes Then ' User chose Yes.

        End If
    End Sub

    ''' <summary>
    ''' Hides instead of closing, so the form is not disposed. The next DefInstance read returns
    ''' this same instance with its loaded rows and any unsaved edits.
    ''' </summary>
    Private Sub Avsluta_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Avsluta.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Sends Shift+End on entry, which extends the selection from the caret to the end of the text.
    ''' </summary>
    Private Sub cpkyltxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' Filters keys for a number with a comma decimal. '.' (46) becomes ',' (44). Codes above '9'
    ''' (57), below ',' other than backspace (8), and '/' (47) are zeroed with a digits-only
    ''' warning. For example, '7' passes, a typed period arrives as a comma, and 'a' (97) is blocked
    ''' with the message.
    ''' </summary>
    Private Sub cpkyltxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
        End If
        If KeyAscii = 46 Then KeyAscii = 44 ' Accept period as decimal point.
        ' Codes that can get past this test are 8, 44, 45 and 48 to 57; 46 can no longer occur
        ' here.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        ' '-' (45) lies inside the range accepted above, so it is removed here, and negative
        ' values cannot be typed.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        ' Handled keeps a zeroed key out of the text box. Writing KeyChar back is what delivers
        ' the comma when a period was typed.
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub

    Private Sub cplatenttxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' The same filter as cpkyltxt_KeyPress: digits, comma and backspace are kept, a period becomes
    ''' a comma, and Enter and minus are dropped.
    ''' </summary>
    Private Sub cplatenttxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
        End If
        If KeyAscii = 46 Then KeyAscii = 44 ' Accept period as decimal point.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub

    Private Sub densitettxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' The same filter as cpkyltxt_KeyPress, minus sign included.
    ''' </summary>
    Private Sub densitettxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
        End If
        If KeyAscii = 46 Then KeyAscii = 44 ' Accept period as decimal point.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' The DataSet table is filled before sorting, so the binding source has rows to order by Vara.
    ''' Centering example: a 1920-pixel screen and an 800-pixel form give Left = (1920 − 800) / 2 =
    ''' 560. The division yields a Double, so CInt rounds halves to even, and 1121 / 2 = 560.5
    ''' becomes 560.
    ''' </summary>
    Private Sub Databa2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.FysikaliskadataTableAdapter.Fill(Me.DBKylbDS.fysikaliskadata)
        Me.FysikaliskadataBindingSource.Sort = "Vara ASC"
        Me.Left = CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2)
        Me.Top = CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2)
    End Sub
    Private Sub frystemptxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub


    ''' <summary>
    ''' Like cpkyltxt_KeyPress but with no minus check: '-' (45) falls inside the accepted range, so
    ''' it is kept here.
    ''' </summary>
    Private Sub frystemptxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
        End If
        If KeyAscii = 46 Then KeyAscii = 44 ' Accept period as decimal point.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub

    Private Sub mogningtxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' The same filter as cpkyltxt_KeyPress.
    ''' </summary>
    Private Sub mogningtxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
        End If
        If KeyAscii = 46 Then KeyAscii = 44 ' Accept period as decimal point.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub

    Private Sub Ny_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub

   
    ''' <summary>
    ''' Rebuilds the row filter on every change as a prefix match. Typing O'B gives vara LIKE
    ''' 'O''B%', so only rows whose vara starts with that text stay visible. An empty box gives vara
    ''' LIKE '%'.
    ''' </summary>
    Private Sub Sökefter_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Sökefter.TextChanged
        If Me.isInitializingComponent Then
            Exit Sub
        End If
        Dim s As String = Sökefter.Text
        Me.FysikaliskadataBindingSource.Filter = "vara LIKE '" + EscapeLikeValue(Sökefter.Text) + "%'"
    End Sub

    ''' <summary>
    ''' Escapes text for a LIKE literal in a DataColumn expression. The wildcards * and % and both
    ''' bracket characters are each wrapped in brackets so they match literally, and a single quote
    ''' is doubled so it cannot end the quoted string. Example: 50%*[a] becomes 50[%][*][[]a[]].
    ''' Empty input gives an empty string.
    ''' </summary>
    Private Shared Function EscapeLikeValue(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            Select Case ch
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function


    ''' <summary>
    ''' Clearing the box on entry fires TextChanged, which resets the filter to the bare % pattern
    ''' and drops the previous search.
    ''' </summary>
    Private Sub Sökefter_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Sökefter.Enter
        Sökefter.Text = ""
    End Sub

    ''' <summary>
    ''' Drops Enter (13) only; every other key reaches the search box unchanged.
    ''' </summary>
    Private Sub Sökefter_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Sökefter.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub

    Private Sub varatxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        If Me.isInitializingComponent Then
            Exit Sub
        End If
    End Sub

    Private Sub varatxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' A name field, so there is no digit filter; only Enter is dropped.
    ''' </summary>
    Private Sub varatxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub

    Private Sub vattentxt_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        If Me.isInitializingComponent Then
            Exit Sub
        End If

    End Sub

    Private Sub vattentxt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub

    ''' <summary>
    ''' The same filter as cpkyltxt_KeyPress.
    ''' </summary>
    Private Sub vattentxt_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
        End If
        If KeyAscii = 46 Then KeyAscii = 44 ' Accept period as decimal point.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then eventArgs.Handled = True
        eventArgs.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub

    Private Sub vattentxt_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
       
    End Sub


    ''' <summary>
    ''' The same digit filter, but Enter also moves focus to MogningTextBox.
    ''' </summary>
    Private Sub VattenTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VattenTextBox.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Me.MogningTextBox.Focus()
        End If
        If KeyAscii = 46 Then KeyAscii = 44 ' Accept period as decimal point.
        ' The KeyAscii <> 0 term keeps an Enter that has already been zeroed out of the warning
        ' branch, so Enter only moves focus.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then e.Handled = True
        e.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub

    ''' <summary>
    ''' Checks only the upper bound. Text that parses above 1, such as 1,5 under a culture with a
    ''' comma decimal separator, shows the 0 to 1 warning. Text that does not parse shows nothing,
    ''' and the key filter already keeps out a minus sign. Focus still leaves, because Leave cannot
    ''' be cancelled.
    ''' </summary>
    Private Sub VattenTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles VattenTextBox.Leave
        Dim value As Double
        If Double.TryParse(VattenTextBox.Text, value) AndAlso value > 1 Then
            MessageBox.Show("Talet skall vara mellan 0 och 1.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub VattenTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VattenTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' The same Shift+End selection as cpkyltxt_Enter.
    ''' </summary>
    Private Sub CpkylTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CpkylTextBox.Enter
        System.Windows.Forms.SendKeys.Send("+({end})")
    End Sub
    ''' <summary>
    ''' Enter moves focus to CplatTextBox. Across these handlers the Enter order is Vara, Cpkyl,
    ''' Cplat, Cpfrys, Frysp, Densi, Vatten, Mogning, then the Avsluta button.
    ''' </summary>
    Private Sub CpkylTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CpkylTextBox.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Me.CplatTextBox.Focus()
        End If
        If KeyAscii = 46 Then KeyAscii = 44 ' Accept period as decimal point.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then e.Handled = True
        e.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub

    Private Sub CpkylTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CpkylTextBox.TextChanged

    End Sub
    ''' <summary>
    ''' Enter moves focus to CpfrysTextBox; the digit filter is otherwise the same as
    ''' VattenTextBox_KeyPress.
    ''' </summary>
    Private Sub CplatTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CplatTextBox.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Me.CpfrysTextBox.Focus()
        End If
        If KeyAscii = 46 Then KeyAscii = 44 ' Accept period as decimal point.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then e.Handled = True
        e.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub

    Private Sub CplatTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CplatTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Enter moves focus to FryspTextBox; the filter is otherwise the same.
    ''' </summary>
    Private Sub CpfrysTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CpfrysTextBox.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Me.FryspTextBox.Focus()
        End If
        If KeyAscii = 46 Then KeyAscii = 44 ' Accept period as decimal point.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then e.Handled = True
        e.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub

    Private Sub CpfrysTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CpfrysTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Enter moves focus to DensiTextBox. This filter has no minus check, so '-' is accepted here.
    ''' </summary>
    Private Sub FryspTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FryspTextBox.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Me.DensiTextBox.Focus()
        End If
        If KeyAscii = 46 Then KeyAscii = 44 ' Accept period as decimal point.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 0 Then e.Handled = True
        e.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub

    Private Sub FryspTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FryspTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Enter moves focus to VattenTextBox; the filter is otherwise the same.
    ''' </summary>
    Private Sub DensiTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DensiTextBox.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Me.VattenTextBox.Focus()
        End If
        If KeyAscii = 46 Then KeyAscii = 44 ' Accept period as decimal point.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then e.Handled = True
        e.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub

    Private Sub DensiTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DensiTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Enter moves focus to the Avsluta button, which ends the chain.
    ''' </summary>
    Private Sub MogningTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MogningTextBox.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Me.Avsluta.Focus()
           
        End If
        If KeyAscii = 46 Then KeyAscii = 44 ' Accept period as decimal point.
        If KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If
        If KeyAscii = 0 Then e.Handled = True
        e.KeyChar = System.Convert.ToChar(KeyAscii)
    End Sub



    Private Sub MogningTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MogningTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Only Enter is handled: it moves focus to CpkylTextBox and starts the numeric chain. KeyChar
    ''' is not rewritten, so Handled alone keeps the Enter out of the box.
    ''' </summary>
    Private Sub VaraTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VaraTextBox.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)
        If KeyAscii = 13 Then
            KeyAscii = 0
            Me.CpkylTextBox.Focus()
        End If
        If KeyAscii = 0 Then e.Handled = True
    End Sub

    Private Sub FysikaliskadataBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles FysikaliskadataBindingSource.ListChanged
        ' The navigator's Add new shows the new empty record: Mono's AddNew, unlike .NET's, leaves
        ' Position on the record that was shown.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Me.FysikaliskadataBindingSource(e.NewIndex), DataRowView).IsNew Then
            ' IsNew limits this to a row still pending from AddNew. NewIndex is that row's index
            ' in the sorted, filtered view, so setting Position there moves the bound controls
            ' onto the empty row.
            Me.FysikaliskadataBindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub BindingNavigatorSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorSave.Click

    End Sub

    Private Sub SavepostTxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavepostTxt.Click


        ' Validate runs validation for the control that has focus and returns False when it is
        ' cancelled, in which case nothing is saved.
        If Me.Validate() Then
            ' EndEdit commits the current row's pending edit, including a new row from the
            ' navigator, into the DataTable, so Update finds it among the changed rows it writes
            ' back.
            Me.FysikaliskadataBindingSource.EndEdit()
            Me.FysikaliskadataTableAdapter.Update(Me.DBKylbDS.fysikaliskadata)
           
        End If


    End Sub


End Class
