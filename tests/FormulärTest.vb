''' <summary>
''' The other windows the main window opens: the U-value calculator, the about box and the
''' information dialog.
''' </summary>
Public Class FormulärTest
	''' <summary>
	''' The U-value form for wall 1 as the "?" button opens it, with its lists filled by Load.
	''' </summary>
	Private Shared Function UvärdeFörVägg1() As värmegenomgångstal
		KYLBEH1.Väljare = 1
		värmegenomgångstal.DefInstance.Close()
		Dim f As värmegenomgångstal = värmegenomgångstal.DefInstance
		f.Show()
		Return f
	End Function

	<Fact>
	Public Sub Uvärde_SkiktGerKvärdeOchTotalTillVäggen()
		Dim huvud As Kylbehov = Kylbehov.DefInstance
		Dim f As värmegenomgångstal = UvärdeFörVägg1()
		' The lists are sorted, so the conductivity must follow the item, not its position.
		f.Material1.SelectedItem = "Polystyren"
		f.Materialtjocklek1.Text = "70"
		' 1 / (0,070 / 0,04) and 1 / (1 / 0,571 + 0,17)
		Assert.Equal("0,571", f.Kvärde1.Text)
		Assert.Equal("0,52", f.VGGT.Text)
		f.OKVärme.PerformClick()
		Assert.False(f.Visible)
		Assert.Equal("70", KYLBEH1.Vägg1Skikt1)
		Assert.True(KYLBEH1.ÄndraVägg1)
		Artinsoft.VB6.Gui.ActivateHelper.myActiveForm = f
		Höj(huvud, "Activated")
		Assert.Equal("0,52", huvud.VGT1.Text)
	End Sub

	<Fact>
	Public Sub Uvärde_SolBehållerAllaSkikt()
		Dim f As värmegenomgångstal = UvärdeFörVägg1()
		f.Material1.SelectedItem = "Polystyren"
		f.Materialtjocklek1.Text = "70"
		f.Material2.SelectedItem = "Polystyren"
		f.Materialtjocklek2.Text = "50"
		Assert.Equal("0,8", f.Kvärde2.Text)
		' 1 / ((1 / 0,571 + 1 / 0,8) × 0,9 + 0,17), and without the sun factor.
		f.Sol.CheckState = CheckState.Checked
		Assert.Equal("0,348", f.VGGT.Text)
		f.Sol.CheckState = CheckState.Unchecked
		Assert.Equal("0,315", f.VGGT.Text)
	End Sub

	<Fact>
	Public Sub Uvärde_TomtSkiktRäknasInte()
		Dim f As värmegenomgångstal = UvärdeFörVägg1()
		f.Material1.SelectedItem = "Polystyren"
		f.Materialtjocklek1.Text = "70"
		f.Material2.SelectedItem = "Betong"
		f.Materialtjocklek2.Text = "0,"
		Assert.Equal("", f.Kvärde2.Text)
		Assert.Equal("0,52", f.VGGT.Text)
	End Sub

	<Fact>
	Public Sub Om_VisarProgrammetsUppgifter()
		Dim f As AboutBox = AboutBox.DefInstance
		f.Show()
		Assert.Equal("Om Kylbehov Ver 3.0", f.Text)
		Assert.Equal("Kylbehov Ver 3.0", f.lblAppName.Text)
		Assert.Equal("Version 3.0  Revision 0", f.lblVersion.Text)
		Assert.Contains("Nils Exempelsson", f.lblCopyright.Text)
		f.cmdOK.PerformClick()
		Assert.True(f.IsDisposed)
	End Sub

	<Fact>
	Public Sub Information_VisarAnsvarOchStängs()
		Dim f As Info = Info.DefInstance
		f.Show()
		Assert.Equal("Information", f.Text)
		Assert.Contains("ANVÄNDAREN ENSAMT ANSVARAR FÖR RIKTIGHETEN I RESULTATET.", f.lblInfo.Text)
		Assert.Contains("F1", f.lblInfo.Text)
		f.cmdOK.PerformClick()
		Assert.True(f.IsDisposed)
		Assert.NotSame(f, Info.DefInstance)
	End Sub
End Class

''' <summary>
''' The help file the ? menu opens.
''' </summary>
Public Class HjälpTest
	<Fact>
	Public Sub Hjälp_VarjeÄmneFinnsIHjälpfilenOchMenynSvarar()
		Dim chm As String = System.Text.Encoding.ASCII.GetString(System.IO.File.ReadAllBytes(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "KylbehHelp.chm")))
		For Each ämne As String In New String() {"allment", "snabbinstruktion", "transmission1", "vermegenomgangsmodul", "ventilationsverme", "kylbehovvaror", "varordatabas", "ovrigvarme", "totalkyl"}
			Assert.Contains("/html/" & ämne & ".htm", chm)
		Next
		' Mono starts the help viewer that MONO_HELP_VIEWER names; here one that shows nothing.
		Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", "true")
		Dim f As New Kylbehov()
		For Each punkt As ToolStripMenuItem In New ToolStripMenuItem() {f.mnuContens, f.mnuPart1, f.Mnuinstru, f.mnuPart2, f.MnuVGGT, f.mnuPart3, f.mnuPart4, f.Mnuspec, f.mnuPart5, f.mnuPart6}
			punkt.PerformClick()
		Next
		' F1 in the U-value form opens the file that its help provider names, beside the program.
		Dim hjälpfil As String = värmegenomgångstal.DefInstance.HelpHtmlLocalVGT.HelpNamespace
		Assert.True(System.IO.File.Exists(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, hjälpfil)), hjälpfil)
	End Sub
End Class
