Option Strict Off
Option Explicit On
Imports Artinsoft.VB6.Utils
''' <summary>
''' Cooling demand of up to four goods from the food database (Varorspec on the main window).
''' Each column takes a food, its loading temperature, cooling time and weight, and shows the
''' ripening, cooling, freezing and subcooling loads down to the main window's room temperature.
''' </summary>
Friend Class Databa1
	Inherits System.Windows.Forms.Form
	
	Private isInitializingComponent As Boolean
	
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As Databa1
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Recreated only when missing or disposed. OK and Avsluta hide the form, so the report can
	''' still read its controls.
	''' </summary>
	Public Shared Property DefInstance() As Databa1
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Databa1()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As Databa1)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	Private Sub Databa1_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		If Artinsoft.VB6.Gui.ActivateHelper.myActiveForm Is eventSender Then Exit Sub
		Artinsoft.VB6.Gui.ActivateHelper.myActiveForm = CType(eventSender, System.Windows.Forms.Form)
		' The room temperature may have changed while this form was hidden.
		Kolumn1_Changed(Nothing, Nothing)
		Kolumn2_Changed(Nothing, Nothing)
		Kolumn3_Changed(Nothing, Nothing)
		Kolumn4_Changed(Nothing, Nothing)
	End Sub
	
	Private Sub Databa1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.FysikaliskadataTableAdapter.Fill(Me.DBKylbDS.fysikaliskadata)
		' An empty first choice leaves a column without a food.
		For Each lista As ComboBox In New ComboBox() {vara1, Vara2, Vara3, Vara4}
			lista.Items.Add("")
			For Each rad As DataRow In Me.DBKylbDS.fysikaliskadata.Select("", "Vara ASC")
				lista.Items.Add(rad("Vara"))
			Next
			lista.SelectedIndex = 0
		Next
	End Sub
	
	Private Sub Kolumn1_Changed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles vara1.SelectedIndexChanged, Intemp1.TextChanged, Nedtid1.TextChanged, Invikt1.TextChanged
		Beräkna(vara1, Intemp1, Nedtid1, Invikt1, Mogning24h1, Nedkyl1, Infrys1, Underkyl1)
	End Sub
	
	Private Sub Kolumn2_Changed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Vara2.SelectedIndexChanged, Intemp2.TextChanged, Nedtid2.TextChanged, Invikt2.TextChanged
		Beräkna(Vara2, Intemp2, Nedtid2, Invikt2, Mogning24h2, Nedkyl2, Infrys2, Underkyl2)
	End Sub
	
	Private Sub Kolumn3_Changed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Vara3.SelectedIndexChanged, Intemp3.TextChanged, Nedtid3.TextChanged, Invikt3.TextChanged
		Beräkna(Vara3, Intemp3, Nedtid3, Invikt3, Mogning24h3, Nedkyl3, Infrys3, Underkyl3)
	End Sub
	
	Private Sub Kolumn4_Changed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Vara4.SelectedIndexChanged, Intemp4.TextChanged, Nedtid4.TextChanged, Invikt4.TextChanged
		Beräkna(Vara4, Intemp4, Nedtid4, Invikt4, Mogning24h4, Nedkyl4, Infrys4, Underkyl4)
	End Sub
	
	''' <summary>
	''' One column's loads in kW, with m the weight, t the cooling time in hours, Ti the loading
	''' temperature, Tr the room temperature (the goods' end temperature) and Tf the food's
	''' freezing point. The goods are cooled above Tf, frozen at Tf and subcooled below it.
	''' </summary>
	Private Sub Beräkna(ByVal vara As ComboBox, ByVal intemp As TextBox, ByVal nedtid As TextBox, ByVal invikt As TextBox, ByVal mogning24h As TextBox, ByVal nedkyl As TextBox, ByVal infrys As TextBox, ByVal underkyl As TextBox)
		If isInitializingComponent Then Exit Sub
		Dim Feltext As String = ""
		On Error GoTo felet
		Dim Tr As String = Kylbehov.DefInstance.Rumtemp.Text
		mogning24h.Text = ""
		nedkyl.Text = ""
		infrys.Text = ""
		underkyl.Text = ""
		' A column without a food, weight or time, or with a half-typed temperature, counts
		' nothing. A time of zero would divide by zero.
		If vara.Text = "" Or Ingenoll(invikt.Text) Or Ingenoll(nedtid.Text) Or Not IsNumeric(intemp.Text) Or Not IsNumeric(Tr) Then Exit Sub
		
		Dim rad As DataRow = Me.DBKylbDS.fysikaliskadata.Select("", "Vara ASC")(vara.SelectedIndex - 1)
		Dim m As Double = CDbl(invikt.Text)
		Dim sekunder As Double = CDbl(nedtid.Text) * 3600
		Dim Ti As Double = CDbl(intemp.Text)
		Dim Tf As Double = StringsHelper.ToDoubleSafe(rad("Frysp"))
		' Mogning is given in W/kg, so 0.001 gives kW as Mogningsvärme1 × Viktmogning does.
		mogning24h.Text = StringsHelper.Format(StringsHelper.ToDoubleSafe(rad("Mogning")) * m * 0.001, "#0.0##")
		nedkyl.Text = StringsHelper.Format(0, "#0.0##")
		infrys.Text = StringsHelper.Format(0, "#0.0##")
		underkyl.Text = StringsHelper.Format(0, "#0.0##")
		If Ti > Tf Then
			nedkyl.Text = StringsHelper.Format(m * StringsHelper.ToDoubleSafe(rad("Cpkyl")) * (Ti - Math.Max(CDbl(Tr), Tf)) / sekunder, "#0.0##")
			If CDbl(Tr) < Tf Then infrys.Text = StringsHelper.Format(m * StringsHelper.ToDoubleSafe(rad("Cplat")) / sekunder, "#0.0##")
		End If
		If CDbl(Tr) < Tf Then
			underkyl.Text = StringsHelper.Format(m * StringsHelper.ToDoubleSafe(rad("Cpfrys")) * (Math.Min(Ti, Tf) - CDbl(Tr)) / sekunder, "#0.0##")
		End If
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
	
	''' <summary>
	''' Hands the totals to the main window, which takes them over in Kylbehov_Activated.
	''' </summary>
	Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK.Click
		Dim mognad As Double = 0
		Dim kylning As Double = 0
		For Each ruta As TextBox In New TextBox() {Mogning24h1, Mogning24h2, Mogning24h3, Mogning24h4}
			mognad = mognad + StringsHelper.ToDoubleSafe(ruta.Text)
		Next
		For Each ruta As TextBox In New TextBox() {Nedkyl1, Nedkyl2, Nedkyl3, Nedkyl4, Infrys1, Infrys2, Infrys3, Infrys4, Underkyl1, Underkyl2, Underkyl3, Underkyl4}
			kylning = kylning + StringsHelper.ToDoubleSafe(ruta.Text)
		Next
		KYLBEH1.Mognadsvärmetot = StringsHelper.Format(mognad, "#0.0##")
		KYLBEH1.kylbehovvaror = StringsHelper.Format(kylning, "#0.0##")
		KYLBEH1.Uppdatera = True
		Me.Hide()
	End Sub
	
	Private Sub Avsluta_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Avsluta.Click
		KYLBEH1.Uppdatera = False
		Me.Hide()
	End Sub
	
	''' <summary>
	''' The house key filter: '.' becomes ',', Enter moves on, anything but digits, comma and
	''' backspace is refused with a message. Minus passes only in the loading temperatures.
	''' </summary>
	Private Sub Siffror_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Intemp1.KeyPress, Intemp2.KeyPress, Intemp3.KeyPress, Intemp4.KeyPress, Nedtid1.KeyPress, Nedtid2.KeyPress, Nedtid3.KeyPress, Nedtid4.KeyPress, Invikt1.KeyPress, Invikt2.KeyPress, Invikt3.KeyPress, Invikt4.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			KeyAscii = 0
			Me.SelectNextControl(eventSender, True, True, True, True)
		End If
		If KeyAscii = 46 Then KeyAscii = 44
		If KeyAscii > 57 Or KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8 Or KeyAscii = 47 Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		If KeyAscii = 45 And Not CType(eventSender, TextBox).Name.StartsWith("Intemp") Then KeyAscii = 0
		If KeyAscii = 0 Then eventArgs.Handled = True
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
End Class
