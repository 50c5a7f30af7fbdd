' A Windows form that works out one combined heat-transfer value (VGGT) for a surface built from
' up to four material layers, each given as a thickness in mm and a material picked from a list.
' Loading fills a conductivity table and four identical material lists. A thickness or material
' change recomputes that layer's K-value, and each K-value change recomputes VGGT from the
' reciprocals of the K-values, the Sol check box and a fixed 0.17. Shared program variables link
' it to the rest of the application: Väljare picks one of six surfaces, the Activated handler
' restores that surface's saved layers, and OKVärme stores them back and copies the result into
' VGGT1. A shared default instance lets other forms reach one copy of this form.
Option Strict Off
Option Explicit On
Friend Class värmegenomgångstal
	Inherits System.Windows.Forms.Form

#Region "Upgrade Support"
	''' <summary>
	''' Shared copy handed out by DefInstance. The constructor or the getter fills it, and the
	''' getter replaces it once it has been disposed.
	''' </summary>
	Private Shared m_vb6FormDefInstance As värmegenomgångstal
	''' <summary>
	''' True only while the DefInstance getter is running New, so the constructor knows to adopt the
	''' new form as the default instance.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Set around InitializeComponent so the TextChanged handlers skip their calculations while the
	''' designer assigns the controls' initial texts.
	''' </summary>
	Private isInitializingComponent As Boolean

	''' <summary>
	''' A form becomes the default instance in two cases, and only when none exists yet: DefInstance
	''' is building it, or its type declares the program entry point. The entry-point lookup sits in
	''' an empty Try/Catch, so any exception from it leaves the default unset.
	''' </summary>
	Public Sub New()
		MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
		isInitializingComponent = True
		InitializeComponent()
		' Cleared only after every control exists, so text changes from here on run the K-value
		' and VGGT calculations.
		isInitializingComponent = False
	End Sub

    ''' <summary>
    ''' Disposing on Closed makes IsDisposed true, and the DefInstance getter then builds a fresh
    ''' form with default state instead of returning the closed one.
    ''' </summary>
    Private Sub ReleaseResources(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        Dispose(True)
    End Sub

	''' <summary>
	''' Returns the shared form, creating it on first use or after the previous copy was closed and
	''' disposed.
	''' </summary>
	Public Shared Property DefInstance() As värmegenomgångstal
		Get
			' A disposed form cannot be shown again, so a new one is built. The flag set around
			' New tells the constructor to register it.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New värmegenomgångstal()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As värmegenomgångstal)
			' Lets callers replace the shared copy. Assigning Nothing makes the next Get build a
			' new form.
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

	''' <summary>
	''' Leaves without saving. Väljare becomes 7, which matches none of the six surface cases in
	''' Activated or OKVärme, so nothing is restored or stored for it. The form is hidden, not
	''' closed, and the Kylbehov form's shared instance is shown.
	''' </summary>
	Private Sub AvbrytVärme_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AvbrytVärme.Click
        Väljare = 7
        Me.Hide()
        Kylbehov.DefInstance.Show()
	End Sub
	
	
	''' <summary>
	''' Computes layer 1's K-value as conductivity divided by thickness in metres, with the mm text
	''' scaled by 0.001. Example: thickness 70 with list entry 14 (ItemData 7, so Material(6) =
	''' 0.032) gives 1/(0.07/0.032) = 0.457142…, which the "0.0##" format shows as 0.457. Each write
	''' to Kvärde1.Text raises Kvärde1_TextChanged, so BeräknaVGGT reruns after every assignment
	''' here.
	''' </summary>
	Private Sub BeräknaKvärde1()
		
		Dim FelMsg As String = ""
		
		' Any run-time error jumps to behandlaFel. That handler shows a message and resumes at the
		' statement after the one that failed.
		On Error GoTo behandlaFel
		
		
		' koll is a shared scratch variable passed to Ingenoll. When Ingenoll returns True for the
		' thickness text, the K-value is blanked, and BeräknaVGGT then leaves this layer out.
		koll = Materialtjocklek1.Text
		If Ingenoll(koll) Then
			Kvärde1.Text = ""
			Exit Sub
		End If
		
		' ItemData holds a 1-based index into Material, hence the -1. The blank list entry carries
		' ItemData 13, so it reads Material(12) = 100000. That exact value is treated as "no
		' material" and clears the K-value.
		If Material(Microsoft.VisualBasic.Compatibility.VB6.GetItemData(Material1, (Material1.SelectedIndex)) - 1) = 100000 Then
			Kvärde1.Text = ""
			Exit Sub
		End If
		
		Värmeledningstal = Material(Microsoft.VisualBasic.Compatibility.VB6.GetItemData(Material1, (Material1.SelectedIndex)) - 1)
		
		' Grouped as 0.001*(t/λ) here and as (0.001*t)/λ in the other three layers. Both groupings
		' give the same quotient.
		Kvärde1.Text = 1 / (0.001 * (CDbl(Materialtjocklek1.Text) / Värmeledningstal))
		
		' Keeps at most three decimals and at least one. BeräknaVGGT reads back this rounded text,
		' not the unrounded quotient.
		Kvärde1.Text = Artinsoft.VB6.Utils.StringsHelper.Format(Kvärde1.Text, "0.0##")
		Exit Sub
		
behandlaFel: 
		' Error 13 is the VB type-mismatch error, raised for example when CDbl gets thickness text
		' that is not a number. The user is warned and execution resumes after the failing
		' statement.
		If Err.Number = 13 Then
			MessageBox.Show("Fel, kontrollera inslagna värden", Application.ProductName)
			Resume Next
		End If 
		' Any other error is shown with its number and description, then resumed the same way.
		FelMsg = "Oväntat fel #" & Str(Err.Number) & Err.Description
		MessageBox.Show(FelMsg, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
		Resume Next
	End Sub
	
	''' <summary>
	''' Same calculation as BeräknaKvärde1, for layer 2: Materialtjocklek2, Material2 and Kvärde2.
	''' </summary>
	Private Sub BeräknaKvärde2()
		
		Dim FelMsg As String = ""
		
		On Error GoTo behandlaFel
		
		
		koll = Materialtjocklek2.Text
		If Ingenoll(koll) Then
			Kvärde2.Text = ""
			Exit Sub
		End If
		
		' The same 100000 marker for the blank entry clears layer 2's K-value.
		If Material(Microsoft.VisualBasic.Compatibility.VB6.GetItemData(Material2, (Material2.SelectedIndex)) - 1) = 100000 Then
			Kvärde2.Text = ""
			Exit Sub
		End If
		
		Värmeledningstal = Material(Microsoft.VisualBasic.Compatibility.VB6.GetItemData(Material2, (Material2.SelectedIndex)) - 1)
		
		' The layer's resistance is its thickness in mm times 0.001 divided by its conductivity,
		' and K is the reciprocal of that resistance.
		Kvärde2.Text = 1 / (0.001 * CDbl(Materialtjocklek2.Text) / Värmeledningstal)
		
		Kvärde2.Text = Artinsoft.VB6.Utils.StringsHelper.Format(Kvärde2.Text, "0.0##")
		Exit Sub
		
behandlaFel: 
		If Err.Number = 13 Then
			MessageBox.Show("Fel, kontrollera inslagna värden", Application.ProductName)
			Resume Next
		End If 
		FelMsg = "Oväntat fel #" & Str(Err.Number) & Err.Description
		MessageBox.Show(FelMsg, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
		Resume Next
	End Sub
	
	''' <summary>
	''' Same calculation as BeräknaKvärde1, for layer 3: Materialtjocklek3, Material3 and Kvärde3.
	''' </summary>
	Private Sub BeräknaKvärde3()
		
		Dim FelMsg As String = ""
		
		On Error GoTo behandlaFel
		
		
		koll = Materialtjocklek3.Text
		If Ingenoll(koll) Then
			Kvärde3.Text = ""
			Exit Sub
		End If
		
		If Material(Microsoft.VisualBasic.Compatibility.VB6.GetItemData(Material3, (Material3.SelectedIndex)) - 1) = 100000 Then
			Kvärde3.Text = ""
			Exit Sub
		End If
		
		Värmeledningstal = Material(Microsoft.VisualBasic.Compatibility.VB6.GetItemData(Material3, (Material3.SelectedIndex)) - 1)
		
		Kvärde3.Text = 1 / (0.001 * CDbl(Materialtjocklek3.Text) / Värmeledningstal)
		
		Kvärde3.Text = Artinsoft.VB6.Utils.StringsHelper.Format(Kvärde3.Text, "0.0##")
		Exit Sub
		
behandlaFel: 
		If Err.Number = 13 Then
			MessageBox.Show("Fel, kontrollera inslagna värden", Application.ProductName)
			Resume Next
		End If 
		FelMsg = "Oväntat fel #" & Str(Err.Number) & Err.Description
		MessageBox.Show(FelMsg, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
		Resume Next
	End Sub
	
	''' <summary>
	''' Same calculation as BeräknaKvärde1, for layer 4: Materialtjocklek4, Material4 and Kvärde4.
	''' </summary>
	Private Sub BeräknaKvärde4()
		
		Dim FelMsg As String = ""
		
		On Error GoTo behandlaFel
		
		
		koll = Materialtjocklek4.Text
		If Ingenoll(koll) Then
			Kvärde4.Text = ""
			Exit Sub
		End If
		
		If Material(Microsoft.VisualBasic.Compatibility.VB6.GetItemData(Material4, (Material4.SelectedIndex)) - 1) = 100000 Then
			Kvärde4.Text = ""
			Exit Sub
		End If
		
		Värmeledningstal = Material(Microsoft.VisualBasic.Compatibility.VB6.GetItemData(Material4, (Material4.SelectedIndex)) - 1)
		
		Kvärde4.Text = 1 / (0.001 * CDbl(Materialtjocklek4.Text) / Värmeledningstal)
		
		Kvärde4.Text = Artinsoft.VB6.Utils.StringsHelper.Format(Kvärde4.Text, "0.0##")
		Exit Sub
		
behandlaFel: 
		If Err.Number = 13 Then
			MessageBox.Show("Fel, kontrollera inslagna värden", Application.ProductName)
			Resume Next
		End If 
		FelMsg = "Oväntat fel #" & Str(Err.Number) & Err.Description
		MessageBox.Show(FelMsg, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
		Resume Next
	End Sub
	
	''' <summary>
	''' Adds 1/K for each filled K-value field, multiplies the sum by 0.9 when Sol is set, adds 0.17
	''' and shows the reciprocal. Continuing the single-layer example: 1/0.457 = 2.1882, plus 0.17 =
	''' 2.3582, giving 0.424. With Sol set: 2.1882*0.9 = 1.9694, plus 0.17 = 2.1394, giving 0.467.
	''' </summary>
	Private Sub BeräknaVGGT()

        Dim FelMsg As String = ""

        On Error GoTo behandlaFel


        ' The running sum is kept as text in VGGT and is reparsed with CDbl at every step,
        ' starting from 0.
        VGGT.Text = 0

        ' A layer whose K-value text Ingenoll flags is skipped, so blank layers add no resistance.
        koll = Kvärde1.Text

        If Ingenoll(koll) Then

        Else
            VGGT.Text = 1 / CDbl(Kvärde1.Text)
        End If

        koll = Kvärde2.Text

        If Ingenoll(koll) Then

        Else
            VGGT.Text = CDbl(VGGT.Text) + 1 / CDbl(Kvärde2.Text)
        End If

        koll = Kvärde3.Text

        If Ingenoll(koll) Then

        Else

            VGGT.Text = CDbl(VGGT.Text) + 1 / CDbl(Kvärde3.Text)
        End If

        koll = Kvärde4.Text

        If Ingenoll(koll) Then

        Else

            VGGT.Text = CDbl(VGGT.Text) + 1 / CDbl(Kvärde4.Text)
        End If

        ' When no layer contributed, the sum stays 0 and VGGT keeps showing 0 rather than 1/0.17.
        If Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(VGGT.Text) = 0 Then Exit Sub

        ' Option Strict Off lets CheckState convert to Boolean. Unchecked (0) is False, and both
        ' Checked and Indeterminate apply the 0.9 factor.
        If Sol.CheckState Then
            VGGT.Text = CDbl(VGGT.Text) * 0.9
        End If

        VGGT.Text = CDbl(VGGT.Text) + 0.17
        ' Formatted like the K-values, with at most three decimals.
        VGGT.Text = Artinsoft.VB6.Utils.StringsHelper.Format(1 / CDbl(VGGT.Text), "0.0##")
        Exit Sub

behandlaFel:

        ' Same handling as the K-value routines: a type mismatch, such as non-numeric text in a
        ' K-value field, warns and then resumes at the next statement.
        If Err.Number = 13 Then
            MessageBox.Show("Fel, kontrollera inslagna värden", Application.ProductName)
            Resume Next
        End If
        FelMsg = "Oväntat fel #" & Str(Err.Number) & Err.Description
        MessageBox.Show(FelMsg, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Resume Next
    End Sub

    ''' <summary>
    ''' Loads the surface chosen by Väljare into the layer controls whenever the form becomes active
    ''' after a different form was. ActivateHelper.myActiveForm records the last active form, so
    ''' activating this form again straight afterwards changes nothing.
    ''' </summary>
    Private Sub värmegenomgångstal_Activated(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Activated
		If Artinsoft.VB6.Gui.ActivateHelper.myActiveForm IsNot eventSender Then
			Artinsoft.VB6.Gui.ActivateHelper.myActiveForm = eventSender
			' Cases 1 to 6 each read their own set of saved variables. Any other value, such as 7
			' set by AvbrytVärme, leaves the controls as they are.
			Select Case Väljare
				' A saved surface (its Ändra flag set by OKVärme) is restored. If another surface
				' has been saved (Ändranågon) but not this one, the controls keep whatever the
				' previous surface left. Only before any save do the defaults apply.
				Case 1
					'Gäller Vägg1
					If ÄndraVägg1 = True Then
						' K-values are blanked first, so a layer whose thickness or material ends
						' up blank does not keep a stale value from the previous surface.
						Kvärde1.Text = ""
						Kvärde2.Text = ""
						Kvärde3.Text = ""
						Kvärde4.Text = ""

						' Setting Sol here fires Sol_CheckStateChanged only if its state actually
						' changes.
						Sol.CheckState = Vägg1sol
						Materialtjocklek1.Text = Vägg1Skikt1
						Materialtjocklek2.Text = Vägg1Skikt2
						Materialtjocklek3.Text = Vägg1Skikt3
						Materialtjocklek4.Text = Vägg1Skikt4

						' The lists must already hold their entries. Load guarantees this because
						' it runs before the form is first activated.
						Material1.SelectedIndex = Vägg1Material1
						Material2.SelectedIndex = Vägg1Material2
						Material3.SelectedIndex = Vägg1Material3
						Material4.SelectedIndex = Vägg1Material4

						' These calls are needed because each thickness is set while the old
						' material is still selected, and SelectedIndexChanged does not fire when
						' the restored index equals the current one. Calling all four brings every
						' K-value in line with the restored values.
						BeräknaKvärde1()
						BeräknaKvärde2()
						BeräknaKvärde3()
						BeräknaKvärde4()
					ElseIf Ändranågon Then
					Else
						'Sätter standardvärde för "Vägg 1"
						Material1.SelectedIndex = 14
						Material2.SelectedIndex = 0
						Material3.SelectedIndex = 0
						Material4.SelectedIndex = 0
						' Default for a surface never saved: layer 1 is list entry 14 at 70 mm,
						' and layers 2–4 use entry 0, the blank item, with empty thickness. Sol
						' and the K-value fields are not reset on this path.
						Materialtjocklek1.Text = "70"
						Materialtjocklek2.Text = ""
						Materialtjocklek3.Text = ""
						Materialtjocklek4.Text = ""
					End If

				' Same three-way pattern as case 1, using ÄndraVägg2 and the Vägg2 variables.
				Case 2
					'Gäller Vägg2
					If ÄndraVägg2 = True Then
						Kvärde1.Text = ""
						Kvärde2.Text = ""
						Kvärde3.Text = ""
						Kvärde4.Text = ""

						Sol.CheckState = Vägg2sol
						Materialtjocklek1.Text = Vägg2Skikt1
						Materialtjocklek2.Text = Vägg2Skikt2
						Materialtjocklek3.Text = Vägg2Skikt3
						Materialtjocklek4.Text = Vägg2Skikt4

						Material1.SelectedIndex = Vägg2Material1
						Material2.SelectedIndex = Vägg2Material2
						Material3.SelectedIndex = Vägg2Material3
						Material4.SelectedIndex = Vägg2Material4

						BeräknaKvärde1()
						BeräknaKvärde2()
						BeräknaKvärde3()
						BeräknaKvärde4()
					ElseIf Ändranågon Then
					Else
						'Sätter standardvärde för "Vägg 2"
						Material1.SelectedIndex = 14
						Material2.SelectedIndex = 0
						Material3.SelectedIndex = 0
						Material4.SelectedIndex = 0
						Materialtjocklek1.Text = "70"
						Materialtjocklek2.Text = ""
						Materialtjocklek3.Text = ""
						Materialtjocklek4.Text = ""
					End If

				' Same pattern, using ÄndraVägg3 and the Vägg3 variables.
				Case 3
					'Gäller Vägg3
					If ÄndraVägg3 = True Then
						Kvärde1.Text = ""
						Kvärde2.Text = ""
						Kvärde3.Text = ""
						Kvärde4.Text = ""

						Sol.CheckState = Vägg3sol
						Materialtjocklek1.Text = Vägg3Skikt1
						Materialtjocklek2.Text = Vägg3Skikt2
						Materialtjocklek3.Text = Vägg3Skikt3
						Materialtjocklek4.Text = Vägg3Skikt4

						Material1.SelectedIndex = Vägg3Material1
						Material2.SelectedIndex = Vägg3Material2
						Material3.SelectedIndex = Vägg3Material3
						Material4.SelectedIndex = Vägg3Material4

						BeräknaKvärde1()
						BeräknaKvärde2()
						BeräknaKvärde3()
						BeräknaKvärde4()
					ElseIf Ändranågon Then
					Else
						'Sätter standardvärde för "Vägg 3"
						Material1.SelectedIndex = 14
						Material2.SelectedIndex = 0
						Material3.SelectedIndex = 0
						Material4.SelectedIndex = 0
						Materialtjocklek1.Text = "70"
						Materialtjocklek2.Text = ""
						Materialtjocklek3.Text = ""
						Materialtjocklek4.Text = ""
					End If

				' Same pattern, using ÄndraVägg4 and the Vägg4 variables.
				Case 4
					'Gäller Vägg4
					If ÄndraVägg4 = True Then
						Kvärde1.Text = ""
						Kvärde2.Text = ""
						Kvärde3.Text = ""
						Kvärde4.Text = ""

						Sol.CheckState = Vägg4sol
						Materialtjocklek1.Text = Vägg4Skikt1
						Materialtjocklek2.Text = Vägg4Skikt2
						Materialtjocklek3.Text = Vägg4Skikt3
						Materialtjocklek4.Text = Vägg4Skikt4

						Material1.SelectedIndex = Vägg4Material1
						Material2.SelectedIndex = Vägg4Material2
						Material3.SelectedIndex = Vägg4Material3
						Material4.SelectedIndex = Vägg4Material4

						BeräknaKvärde1()
						BeräknaKvärde2()
						BeräknaKvärde3()
						BeräknaKvärde4()
					ElseIf Ändranågon Then
					Else
						'Sätter standardvärde för "Vägg 4"
						Material1.SelectedIndex = 14
						Material2.SelectedIndex = 0
						Material3.SelectedIndex = 0
						Material4.SelectedIndex = 0
						Materialtjocklek1.Text = "70"
						Materialtjocklek2.Text = ""
						Materialtjocklek3.Text = ""
						Materialtjocklek4.Text = ""
					End If

				' Same pattern, using ÄndraGolv and the Golv variables.
				Case 5
					'Gäller Golv
					If ÄndraGolv = True Then
						Kvärde1.Text = ""
						Kvärde2.Text = ""
						Kvärde3.Text = ""
						Kvärde4.Text = ""

						Sol.CheckState = Golvsol
						Materialtjocklek1.Text = GolvSkikt1
						Materialtjocklek2.Text = GolvSkikt2
						Materialtjocklek3.Text = GolvSkikt3
						Materialtjocklek4.Text = GolvSkikt4

						Material1.SelectedIndex = GolvMaterial1
						Material2.SelectedIndex = GolvMaterial2
						Material3.SelectedIndex = GolvMaterial3
						Material4.SelectedIndex = GolvMaterial4

						BeräknaKvärde1()
						BeräknaKvärde2()
						BeräknaKvärde3()
						BeräknaKvärde4()
					ElseIf Ändranågon Then
					Else
						'Sätter standardvärde för "Golv"
						Material1.SelectedIndex = 14
						Material2.SelectedIndex = 0
						Material3.SelectedIndex = 0
						Material4.SelectedIndex = 0
						Materialtjocklek1.Text = "70"
						Materialtjocklek2.Text = ""
						Materialtjocklek3.Text = ""
						Materialtjocklek4.Text = ""
					End If

				' Same pattern, using ÄndraTak and the Tak variables.
				Case 6
					'Gäller Tak
					If ÄndraTak = True Then
						Kvärde1.Text = ""
						Kvärde2.Text = ""
						Kvärde3.Text = ""
						Kvärde4.Text = ""

						Sol.CheckState = Taksol
						Materialtjocklek1.Text = TakSkikt1
						Materialtjocklek2.Text = TakSkikt2
						Materialtjocklek3.Text = TakSkikt3
						Materialtjocklek4.Text = TakSkikt4

						Material1.SelectedIndex = TakMaterial1
						Material2.SelectedIndex = TakMaterial2
						Material3.SelectedIndex = TakMaterial3
						Material4.SelectedIndex = TakMaterial4

						BeräknaKvärde1()
						BeräknaKvärde2()
						BeräknaKvärde3()
						BeräknaKvärde4()
					ElseIf Ändranågon Then
					Else
						'Sätter standardvärde för "Tak"
						Material1.SelectedIndex = 14
						Material2.SelectedIndex = 0
						Material3.SelectedIndex = 0
						Material4.SelectedIndex = 0
						Materialtjocklek1.Text = "70"
						Materialtjocklek2.Text = ""
						Materialtjocklek3.Text = ""
						Materialtjocklek4.Text = ""
					End If
			End Select
		End If
	End Sub
	
	''' <summary>
	''' Fills the Material conductivity table and gives all four combo boxes the same 20 entries in
	''' the same order. A list index therefore means the same material in every layer, which lets a
	''' saved SelectedIndex be restored into any of them.
	''' </summary>
	Private Sub värmegenomgångstal_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
	' Each of these receives the index returned by Items.Add, so SetItemData tags the entry just
	' added.
	Dim m1 As Integer = -1
	Dim m2 As Integer = -1
	Dim m3 As Integer = -1
	Dim m4 As Integer = -1
		
    ' Material is 0-based and read through ItemData minus 1, so its slots are in ItemData order,
    ' not in list order.
    Material(0) = 1.7
    Material(1) = 0.15
    Material(2) = 0.04
    Material(3) = 0.045
    Material(4) = 0.22
    Material(5) = 0.04
    Material(6) = 0.032
    Material(7) = 0.023
    Material(8) = 0.04
    Material(9) = 0.045
    Material(10) = 0.14
    Material(11) = 0.6
    ' 100000 marks the blank entry. ItemData 13 maps to this slot, and BeräknaKvärde1–4 test for
    ' exactly this value.
    Material(12) = 100000
    Material(13) = 0.64
    Material(14) = 0.8
    Material(15) = 0.22
    Material(16) = 0.24
    Material(17) = 0.033
    Material(18) = 0.036
    Material(19) = 0.039

    'Tar bort alla Material
    Material1.Items.Clear()
    Material2.Items.Clear()
    Material3.Items.Clear()
    Material4.Items.Clear()

    ' Entry 0 is a single space with ItemData 13, the "no material" marker. OKVärme also treats
    ' SelectedIndex 0 as no material chosen.
    m1 = Material1.Items.Add(" ")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 13)
    ' Tegel gets ItemData 12, which reads Material(11) = 0.6. Each following pair links a name to
    ' its Material slot the same way.
    m1 = Material1.Items.Add("Tegel")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 12)
    m1 = Material1.Items.Add("Betong")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 1)
    m1 = Material1.Items.Add("Gasbetong")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 2)
    m1 = Material1.Items.Add("Lättbetong")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 17)
    m1 = Material1.Items.Add("Lecablock")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 5)
    m1 = Material1.Items.Add("Mineralull, kl33")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 18)
    m1 = Material1.Items.Add("Mineralull, kl36")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 19)
    m1 = Material1.Items.Add("Mineralull, kl39")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 20)
    m1 = Material1.Items.Add("Glasull A")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 3)
    m1 = Material1.Items.Add("Glasull B")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 4)
    m1 = Material1.Items.Add("Stenull A")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 9)
    m1 = Material1.Items.Add("Stenull B")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 10)
    m1 = Material1.Items.Add("Polystyren")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 6)
    ' Polyurethan is list index 14, the layer-1 default in Activated. Its ItemData 7 selects
    ' Material(6) = 0.032.
    m1 = Material1.Items.Add("Polyurethan")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 7)
    m1 = Material1.Items.Add("Polyurethanskum")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 8)
    m1 = Material1.Items.Add("Spånplatta")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 11)
    m1 = Material1.Items.Add("Gipsskiva")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 16)
    m1 = Material1.Items.Add("Expanderad kork")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 14)
    m1 = Material1.Items.Add("Glas")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material1, m1, 15)

    ' Lists 2–4 repeat layer 1's names and ItemData exactly. An edit to one list must be copied to
    ' the others, or saved indexes would point to different materials in different layers.
    m2 = Material2.Items.Add(" ")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 13)
    m2 = Material2.Items.Add("Tegel")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 12)
    m2 = Material2.Items.Add("Betong")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 1)
    m2 = Material2.Items.Add("Gasbetong")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 2)
    m2 = Material2.Items.Add("Lättbetong")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 17)
    m2 = Material2.Items.Add("Lecablock")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 5)
    m2 = Material2.Items.Add("Mineralull, kl33")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 18)
    m2 = Material2.Items.Add("Mineralull, kl36")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 19)
    m2 = Material2.Items.Add("Mineralull, kl39")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 20)
    m2 = Material2.Items.Add("Glasull A")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 3)
    m2 = Material2.Items.Add("Glasull B")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 4)
    m2 = Material2.Items.Add("Stenull A")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 9)
    m2 = Material2.Items.Add("Stenull B")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 10)
    m2 = Material2.Items.Add("Polystyren")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 6)
    m2 = Material2.Items.Add("Polyurethan")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 7)
    m2 = Material2.Items.Add("Polyurethanskum")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 8)
    m2 = Material2.Items.Add("Spånplatta")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 11)
    m2 = Material2.Items.Add("Gipsskiva")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 16)
    m2 = Material2.Items.Add("Expanderad kork")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 14)
    m2 = Material2.Items.Add("Glas")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material2, m2, 15)


    ' Layer 3's list, identical to the others.
    m3 = Material3.Items.Add(" ")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 13)
    m3 = Material3.Items.Add("Tegel")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 12)
    m3 = Material3.Items.Add("Betong")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 1)
    m3 = Material3.Items.Add("Gasbetong")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 2)
    m3 = Material3.Items.Add("Lättbetong")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 17)
    m3 = Material3.Items.Add("Lecablock")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 5)
    m3 = Material3.Items.Add("Mineralull, kl33")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 18)
    m3 = Material3.Items.Add("Mineralull, kl36")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 19)
    m3 = Material3.Items.Add("Mineralull, kl39")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 20)
    m3 = Material3.Items.Add("Glasull A")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 3)
    m3 = Material3.Items.Add("Glasull B")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 4)
    m3 = Material3.Items.Add("Stenull A")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 9)
    m3 = Material3.Items.Add("Stenull B")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 10)
    m3 = Material3.Items.Add("Polystyren")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 6)
    m3 = Material3.Items.Add("Polyurethan")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 7)
    m3 = Material3.Items.Add("Polyurethanskum")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 8)
    m3 = Material3.Items.Add("Spånplatta")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 11)
    m3 = Material3.Items.Add("Gipsskiva")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 16)
    m3 = Material3.Items.Add("Expanderad kork")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 14)
    m3 = Material3.Items.Add("Glas")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material3, m3, 15)


    ' Layer 4's list, identical to the others.
    m4 = Material4.Items.Add(" ")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 13)
    m4 = Material4.Items.Add("Tegel")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 12)
    m4 = Material4.Items.Add("Betong")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 1)
    m4 = Material4.Items.Add("Gasbetong")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 2)
    m4 = Material4.Items.Add("Lättbetong")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 17)
    m4 = Material4.Items.Add("Lecablock")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 5)
    m4 = Material4.Items.Add("Mineralull, kl33")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 18)
    m4 = Material4.Items.Add("Mineralull, kl36")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 19)
    m4 = Material4.Items.Add("Mineralull, kl39")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 20)
    m4 = Material4.Items.Add("Glasull A")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 3)
    m4 = Material4.Items.Add("Glasull B")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 4)
    m4 = Material4.Items.Add("Stenull A")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 9)
    m4 = Material4.Items.Add("Stenull B")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 10)
    m4 = Material4.Items.Add("Polystyren")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 6)
    m4 = Material4.Items.Add("Polyurethan")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 7)
    m4 = Material4.Items.Add("Polyurethanskum")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 8)
    m4 = Material4.Items.Add("Spånplatta")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 11)
    m4 = Material4.Items.Add("Gipsskiva")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 16)
    m4 = Material4.Items.Add("Expanderad kork")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 14)
    m4 = Material4.Items.Add("Glas")
    Microsoft.VisualBasic.Compatibility.VB6.SetItemData(Material4, m4, 15)
		
		
	End Sub
	
	''' <summary>
	''' Any K-value change, including each write made by BeräknaKvärde1, recomputes VGGT. It is
	''' skipped while the designer is initialising the form.
	''' </summary>
	Private Sub Kvärde1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Kvärde1.TextChanged
		If isInitializingComponent Then
			Exit Sub
		End If
		BeräknaVGGT()
	End Sub
	
	''' <summary>
	''' Marks Delete as handled so the computed field is not edited with it. KeyPress blocks typed
	''' characters separately.
	''' </summary>
	Private Sub Kvärde1_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Kvärde1.KeyDown
		Dim KeyCode As Integer = eventArgs.KeyCode
		Dim Shift As Integer = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Delete Then
			KeyCode = 35
			eventArgs.Handled = True
			Exit Sub
		End If
		
	End Sub
	
	''' <summary>
	''' Rejects every character typed into the computed K-value field. Enter is dropped silently,
	''' and any other key also shows a warning.
	''' </summary>
	Private Sub Kvärde1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Kvärde1.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		Dim FelMsg As String
		
		FelMsg = ""
		
		If KeyAscii = 13 Then
			KeyAscii = 0
		Else 
			KeyAscii = 0
			FelMsg = "Detta fält har fått sitt värde beräknat och får ej ändras."
			MessageBox.Show(FelMsg, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If 
		
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If 
		' KeyAscii is 0 on every path by this point, so KeyChar is always replaced with character
		' 0.
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' Layer 2's K-value feeds VGGT the same way.
	''' </summary>
	Private Sub Kvärde2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Kvärde2.TextChanged
		If isInitializingComponent Then
			Exit Sub
		End If
		BeräknaVGGT()
	End Sub
	
	''' <summary>
	''' Same Delete handling as Kvärde1.
	''' </summary>
	Private Sub Kvärde2_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Kvärde2.KeyDown
		Dim KeyCode As Integer = eventArgs.KeyCode
		Dim Shift As Integer = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Delete Then
			KeyCode = 35
			eventArgs.Handled = True
			Exit Sub
		End If
		
	End Sub
	
	''' <summary>
	''' Same input block as Kvärde1.
	''' </summary>
	Private Sub Kvärde2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Kvärde2.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		Dim FelMsg As String
		
		FelMsg = ""
		
		If KeyAscii = 13 Then
			KeyAscii = 0
		Else 
			KeyAscii = 0
			FelMsg = "Detta fält har fått sitt värde beräknat och får ej ändras."
			MessageBox.Show(FelMsg, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If 
		
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If 
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' Layer 3's K-value feeds VGGT the same way.
	''' </summary>
	Private Sub Kvärde3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Kvärde3.TextChanged
		If isInitializingComponent Then
			Exit Sub
		End If
		BeräknaVGGT()
	End Sub
	
	Private Sub Kvärde3_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Kvärde3.KeyDown
		Dim KeyCode As Integer = eventArgs.KeyCode
		Dim Shift As Integer = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Delete Then
			KeyCode = 35
			eventArgs.Handled = True
			Exit Sub
		End If
		
	End Sub
	
	''' <summary>
	''' Same input block as Kvärde1.
	''' </summary>
	Private Sub Kvärde3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Kvärde3.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		Dim FelMsg As String
		
		FelMsg = ""
		
		If KeyAscii = 13 Then
			KeyAscii = 0
		Else 
			KeyAscii = 0
			FelMsg = "Detta fält har fått sitt värde beräknat och får ej ändras."
			MessageBox.Show(FelMsg, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If 
		
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If 
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' Layer 4's K-value feeds VGGT the same way.
	''' </summary>
	Private Sub Kvärde4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Kvärde4.TextChanged
		If isInitializingComponent Then
			Exit Sub
		End If
		BeräknaVGGT()
	End Sub
	
	Private Sub Kvärde4_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Kvärde4.KeyDown
		Dim KeyCode As Integer = eventArgs.KeyCode
		Dim Shift As Integer = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Delete Then
			KeyCode = 35
			eventArgs.Handled = True
			Exit Sub
		End If
		
	End Sub
	
	''' <summary>
	''' Same input block as Kvärde1.
	''' </summary>
	Private Sub Kvärde4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Kvärde4.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		Dim FelMsg As String
		
		FelMsg = ""
		
		If KeyAscii = 13 Then
			KeyAscii = 0
		Else 
			KeyAscii = 0
			FelMsg = "Detta fält har fått sitt värde beräknat och får ej ändras."
			MessageBox.Show(FelMsg, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If 
		
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If 
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	''' <summary>
	''' Enter moves focus to layer 2's thickness. This continues a keyboard chain: Sol, thickness 1,
	''' material 1, thickness 2, material 2, thickness 3, material 3, thickness 4, then OKVärme.
	''' </summary>
	Private Sub Material1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Material1.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Materialtjocklek2.Focus()
        End If
    End Sub
	
	''' <summary>
	''' A new material recomputes this layer's K-value, which in turn updates VGGT through
	''' Kvärde1_TextChanged.
	''' </summary>
	Private Sub Material1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Material1.SelectedIndexChanged
		BeräknaKvärde1()
	End Sub
	
	''' <summary>
	''' Enter moves on to layer 3's thickness.
	''' </summary>
	Private Sub Material2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Material2.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Materialtjocklek3.Focus()
        End If
    End Sub
	
	Private Sub Material2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Material2.SelectedIndexChanged
		BeräknaKvärde2()
	End Sub
	
	''' <summary>
	''' Enter moves on to layer 4's thickness.
	''' </summary>
	Private Sub Material3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Material3.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Materialtjocklek4.Focus()
        End If
    End Sub
	
	Private Sub Material3_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Material3.SelectedIndexChanged
		BeräknaKvärde3()
	End Sub
	
	Private Sub Material4_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Material4.SelectedIndexChanged
		BeräknaKvärde4()
	End Sub
	
	''' <summary>
	''' Each edit to the thickness recomputes layer 1's K-value, except during designer
	''' initialisation.
	''' </summary>
	Private Sub Materialtjocklek1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Materialtjocklek1.TextChanged
		If isInitializingComponent Then
			Exit Sub
		End If
		BeräknaKvärde1()
	End Sub
	
	''' <summary>
	''' Home followed by Shift+End selects the whole text on entry, so typing replaces the old
	''' thickness.
	''' </summary>
	Private Sub Materialtjocklek1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Materialtjocklek1.Enter
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Filters thickness input to digits, comma and backspace. A typed '.' is turned into ','
	''' before the checks, and Enter moves focus to material 1.
	''' </summary>
	Private Sub Materialtjocklek1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Materialtjocklek1.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Material1.Focus()
        End If

        If KeyAscii = 46 Then
            KeyAscii = 44
        End If

        ' After the '.' mapping, only codes 44–57 except 47 pass, plus 0 and backspace (8). Those
        ' are ',', '-' and the digits. Code 0 is exempt so that Enter, already zeroed, gives no
        ' warning. Example: 'a' (97) warns and is dropped.
        If (KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8)) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        ' The minus sign passes the range test above but is discarded silently here, so a negative
        ' thickness cannot be typed.
        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        ' Handled = True stops the TextBox from inserting the zeroed character.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)

    End Sub

    ''' <summary>
    ''' Warns, without blocking, when the thickness read by Val is above 1500 or below 1. Val
    ''' accepts only '.' as a decimal point and stops at ','. So "0,5" reads as 0 and an empty field
    ''' reads as 0, and both trigger the warning.
    ''' </summary>
    Private Sub Materialtjocklek1_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Materialtjocklek1.Leave

        Dim FelMsg As String = ""

        If Val(Materialtjocklek1.Text) > 1500 Or Val(Materialtjocklek1.Text) < 1 Then
            FelMsg = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(FelMsg, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub
	
	''' <summary>
	''' Layer 2's thickness recomputes its K-value.
	''' </summary>
	Private Sub Materialtjocklek2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Materialtjocklek2.TextChanged
		If isInitializingComponent Then
			Exit Sub
		End If
		BeräknaKvärde2()
	End Sub
	
	Private Sub Materialtjocklek2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Materialtjocklek2.Enter
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as layer 1. Enter moves to material 2.
	''' </summary>
	Private Sub Materialtjocklek2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Materialtjocklek2.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Material2.Focus()
        End If

        If KeyAscii = 46 Then
            KeyAscii = 44
        End If

        If (KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8)) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    Private Sub Materialtjocklek2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Materialtjocklek2.Leave

        Dim FelMsg As String = ""

        ' Layer 2 uses 0.9 as its lower limit instead of 1.
        If Val(Materialtjocklek2.Text) > 1500 Or Val(Materialtjocklek2.Text) < 0.9 Then
            FelMsg = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(FelMsg, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub
	
	Private Sub Materialtjocklek3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Materialtjocklek3.TextChanged
		If isInitializingComponent Then
			Exit Sub
		End If
		BeräknaKvärde3()
	End Sub
	
	Private Sub Materialtjocklek3_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Materialtjocklek3.Enter
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as layer 1. Enter moves to material 3.
	''' </summary>
	Private Sub Materialtjocklek3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Materialtjocklek3.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Material3.Focus()
        End If

        If KeyAscii = 46 Then
            KeyAscii = 44
        End If
        If (KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8)) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub

    Private Sub Materialtjocklek3_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Materialtjocklek3.Leave

        Dim FelMsg As String = ""

        ' Same 1–1500 range as layer 1.
        If Val(Materialtjocklek3.Text) > 1500 Or Val(Materialtjocklek3.Text) < 1 Then
            FelMsg = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(FelMsg, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub
	
	Private Sub Materialtjocklek4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Materialtjocklek4.TextChanged
		If isInitializingComponent Then
			Exit Sub
		End If
		BeräknaKvärde4()
	End Sub
	
	Private Sub Materialtjocklek4_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Materialtjocklek4.Enter
		System.Windows.Forms.SendKeys.Send("{Home}")
		System.Windows.Forms.SendKeys.Send("+({end})")
	End Sub
	
	''' <summary>
	''' Same filter as layer 1. Enter on this last thickness moves focus to OKVärme.
	''' </summary>
	Private Sub Materialtjocklek4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Materialtjocklek4.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            OKVärme.Focus()
        End If

        If KeyAscii = 46 Then
            KeyAscii = 44
        End If

        If (KeyAscii > 57 Or (KeyAscii < 44 And KeyAscii <> 0 And KeyAscii <> 8)) Or KeyAscii = 47 Then
            KeyAscii = 0
            MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

        If KeyAscii = 45 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
        eventArgs.KeyChar = Convert.ToChar(KeyAscii)
    End Sub
	
	Private Sub Materialtjocklek4_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Materialtjocklek4.Leave

        Dim FelMsg As String = ""

        If Val(Materialtjocklek4.Text) > 1500 Or Val(Materialtjocklek4.Text) < 1 Then
            FelMsg = "Kontrollera om angivet värde stämmer "
            MessageBox.Show(FelMsg, "Orimligt värde?", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub
	
	''' <summary>
	''' Refuses to save while any layer has a material chosen (index above 0, so not the blank
	''' entry) but no thickness. Layers are checked in order, and the check stops at the first
	''' failure. A thickness with the blank material passes.
	''' </summary>
	Private Sub OKVärme_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OKVärme.Click
        Dim FelMsg As String = ""

        If Materialtjocklek1.Text = "" And Material1.SelectedIndex > 0 Then
            FelMsg = "Du har glömt att ange värde för skikt 1"
            MessageBox.Show(FelMsg, "Ange värde för skikt 1", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If Materialtjocklek2.Text = "" And Material2.SelectedIndex > 0 Then
            FelMsg = "Du har glömt att ange värde för skikt 2"
            MessageBox.Show(FelMsg, "Ange värde för skikt 2", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If Materialtjocklek3.Text = "" And Material3.SelectedIndex > 0 Then
            FelMsg = "Du har glömt att ange värde för skikt 3"
            MessageBox.Show(FelMsg, "Ange värde för skikt 3", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If Materialtjocklek4.Text = "" And Material4.SelectedIndex > 0 Then
            FelMsg = "Du har glömt att ange värde för skikt 4"
            MessageBox.Show(FelMsg, "Ange värde för skikt 4", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Copies the four thicknesses, material indexes and Sol into the variables for the surface
        ' named by Väljare and marks that surface saved. Ändranågon records that at least one
        ' surface is saved, which stops Activated from loading defaults afterwards. A Väljare
        ' outside 1–6 saves no layers but still sets VGGT1.
        Select Case Väljare
            Case 1
                'Gäller vägg1
                ÄndraVägg1 = True
                Ändranågon = True
                Vägg1sol = Sol.CheckState
                Vägg1Skikt1 = Materialtjocklek1.Text
                Vägg1Skikt2 = Materialtjocklek2.Text
                Vägg1Skikt3 = Materialtjocklek3.Text
                Vägg1Skikt4 = Materialtjocklek4.Text

                Vägg1Material1 = Material1.SelectedIndex
                Vägg1Material2 = Material2.SelectedIndex
                Vägg1Material3 = Material3.SelectedIndex
                Vägg1Material4 = Material4.SelectedIndex

            Case 2
                'Gäller vägg2
                ÄndraVägg2 = True
                Ändranågon = True
                Vägg2sol = Sol.CheckState
                Vägg2Skikt1 = Materialtjocklek1.Text
                Vägg2Skikt2 = Materialtjocklek2.Text
                Vägg2Skikt3 = Materialtjocklek3.Text
                Vägg2Skikt4 = Materialtjocklek4.Text

                Vägg2Material1 = Material1.SelectedIndex
                Vägg2Material2 = Material2.SelectedIndex
                Vägg2Material3 = Material3.SelectedIndex
                Vägg2Material4 = Material4.SelectedIndex

            Case 3
                'Gäller vägg3
                ÄndraVägg3 = True
                Ändranågon = True
                Vägg3sol = Sol.CheckState
                Vägg3Skikt1 = Materialtjocklek1.Text
                Vägg3Skikt2 = Materialtjocklek2.Text
                Vägg3Skikt3 = Materialtjocklek3.Text
                Vägg3Skikt4 = Materialtjocklek4.Text

                Vägg3Material1 = Material1.SelectedIndex
                Vägg3Material2 = Material2.SelectedIndex
                Vägg3Material3 = Material3.SelectedIndex
                Vägg3Material4 = Material4.SelectedIndex

            Case 4
                'Gäller vägg4
                ÄndraVägg4 = True
                Ändranågon = True
                Vägg4sol = Sol.CheckState
                Vägg4Skikt1 = Materialtjocklek1.Text
                Vägg4Skikt2 = Materialtjocklek2.Text
                Vägg4Skikt3 = Materialtjocklek3.Text
                Vägg4Skikt4 = Materialtjocklek4.Text

                Vägg4Material1 = Material1.SelectedIndex
                Vägg4Material2 = Material2.SelectedIndex
                Vägg4Material3 = Material3.SelectedIndex
                Vägg4Material4 = Material4.SelectedIndex

            Case 5
                'Golv
                ÄndraGolv = True
                Ändranågon = True

                Golvsol = Sol.CheckState
                GolvSkikt1 = Materialtjocklek1.Text
                GolvSkikt2 = Materialtjocklek2.Text
                GolvSkikt3 = Materialtjocklek3.Text
                GolvSkikt4 = Materialtjocklek4.Text

                GolvMaterial1 = Material1.SelectedIndex
                GolvMaterial2 = Material2.SelectedIndex
                GolvMaterial3 = Material3.SelectedIndex
                GolvMaterial4 = Material4.SelectedIndex

            Case 6
                'Gäller Tak
                ÄndraTak = True
                Ändranågon = True

                Taksol = Sol.CheckState
                TakSkikt1 = Materialtjocklek1.Text
                TakSkikt2 = Materialtjocklek2.Text
                TakSkikt3 = Materialtjocklek3.Text
                TakSkikt4 = Materialtjocklek4.Text

                TakMaterial1 = Material1.SelectedIndex
                TakMaterial2 = Material2.SelectedIndex
                TakMaterial3 = Material3.SelectedIndex
                TakMaterial4 = Material4.SelectedIndex
        End Select

        ' VGGT1 receives the displayed text, which is "0" when no layer has a K-value. The form is
        ' hidden, not closed, so DefInstance keeps returning this same copy with its values.
        VGGT1 = VGGT.Text
        Me.Hide()
    End Sub
	
	''' <summary>
	''' Recomputes VGGT when Sol toggles, using the same steps as BeräknaVGGT. A field is skipped
	''' when it is empty or parses to 0, tested directly rather than through Ingenoll.
	''' </summary>
	Private Sub Sol_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Sol.CheckStateChanged
		VGGT.Text = 0
		
		' OrElse short-circuits, so CDbl is never called on an empty field.
		If Kvärde1.Text = "" OrElse CDbl(Kvärde1.Text) = 0 Then
		Else 
			VGGT.Text = 1 / CDbl(Kvärde1.Text)
		End If
		
		If Kvärde2.Text = "" OrElse CDbl(Kvärde2.Text) = 0 Then
		Else 
			VGGT.Text = CDbl(VGGT.Text) + 1 / CDbl(Kvärde2.Text)
		End If
		
		If Kvärde3.Text = "" OrElse CDbl(Kvärde3.Text) = 0 Then
		Else 
			VGGT.Text = CDbl(VGGT.Text) + 1 / CDbl(Kvärde3.Text)
		End If
		
		If Kvärde4.Text = "" OrElse CDbl(Kvärde4.Text) = 0 Then
		Else 
			VGGT.Text = CDbl(VGGT.Text) + 1 / CDbl(Kvärde4.Text)
		End If
		
		If Artinsoft.VB6.Utils.StringsHelper.ToDoubleSafe(VGGT.Text) = 0 Then Exit Sub
		
		' Applies the same 0.9 factor and 0.17 addition as BeräknaVGGT. Example: a single K-value
		' of 0.457 gives 0.467 with Sol set and 0.424 without.
		If Sol.CheckState Then
			VGGT.Text = CDbl(VGGT.Text) * 0.9
		End If
		
		VGGT.Text = CDbl(VGGT.Text) + 0.17
		VGGT.Text = Artinsoft.VB6.Utils.StringsHelper.Format(1 / CDbl(VGGT.Text), "0.0##")
	End Sub
	
	''' <summary>
	''' Same Delete handling as the K-value fields, for the computed VGGT field.
	''' </summary>
	Private Sub VGGT_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles VGGT.KeyDown
		Dim KeyCode As Integer = eventArgs.KeyCode
		Dim Shift As Integer = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Delete Then
			KeyCode = 35
			eventArgs.Handled = True
			Exit Sub
		End If
		
	End Sub
	
	''' <summary>
	''' Blocks typing into VGGT the same way as the K-value fields: Enter silently, any other key
	''' with a warning.
	''' </summary>
	Private Sub VGGT_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles VGGT.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		Dim FelMsg As String
		
		FelMsg = ""
		
		If KeyAscii = 13 Then
			KeyAscii = 0
		Else 
			KeyAscii = 0
			FelMsg = "Detta fält har fått sitt värde beräknat och får ej ändras."
			MessageBox.Show(FelMsg, "Beräknade fält", MessageBoxButtons.OK, MessageBoxIcon.Warning)
		End If 
		
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If 
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub Sol_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sol.CheckedChanged
	End Sub
	
	''' <summary>
	''' Enter on the check box starts the keyboard chain at layer 1's thickness.
	''' </summary>
	Private Sub Sol_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Sol.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        If KeyAscii = 13 Then
            KeyAscii = 0
            Materialtjocklek1.Focus()
        End If
    End Sub
End Class
