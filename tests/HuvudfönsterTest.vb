''' <summary>
''' The main window's jobs, through its own fields: room, transmission, ventilation, goods,
''' other heat and totals.
''' </summary>
Public Class HuvudfönsterTest
	<Fact>
	Public Sub Rum_GerVolymOchYta()
		Dim f As Kylbehov = NyttRum("2")
		Assert.Equal("60", f.Volym.Text)
		Assert.Equal("20", f.Yta.Text)
	End Sub

	<Fact>
	Public Sub Transmission_VäggarGolvOchTakFöljerSammaFormel()
		Dim f As Kylbehov = NyttRum("2")
		' 0,001 × (20 − 2) × 0,424 × area: walls L×H 15 m², B×H 12 m², floor and roof 20 m².
		Assert.Equal("0,114", f.QVägg1.Text)
		Assert.Equal("0,114", f.QVägg2.Text)
		Assert.Equal("0,092", f.QVägg3.Text)
		Assert.Equal("0,092", f.QVägg4.Text)
		Assert.Equal("0,153", f.QGolv.Text)
		Assert.Equal("0,153", f.QTak.Text)
		Assert.Equal("0,718", f.QTransmission.Text)
		' An emptied U-value is warned about when the field is left.
		f.VGT1.Text = ""
		Assert.Equal(New String() {"Orimligt värde?"}, Meddelanden(Sub() Höj(f.VGT1, "Leave")))
	End Sub

	<Fact>
	Public Sub Transmission_HalvskrivenTemperaturLämnarResultatet()
		Dim f As Kylbehov = NyttRum("2")
		For Each halv As String In New String() {"-", "-,", ""}
			f.Rumtemp.Text = halv
			Assert.Equal("0,114", f.QVägg1.Text)
			Assert.Equal("0,153", f.QGolv.Text)
		Next
		f.Rumtemp.Text = "-"
		Assert.Empty(Meddelanden(Sub() f.Längd.Text = "6"))
		Assert.Equal("72", f.Volym.Text)
	End Sub

	<Fact>
	Public Sub Frysrum_SätterStandardUvärdenEnGång()
		KYLBEH1.VGTForval = False
		KYLBEH1.VarorVal = "1"
		Dim f As Kylbehov = NyttRum("-20")
		Höj(f.Rumtemp, "Leave")
		For Each vgt As TextBox In New TextBox() {f.VGT1, f.VGT2, f.VGT3, f.VGT4, f.VGT5, f.VGT6}
			Assert.Equal("0,03", vgt.Text)
		Next
		' 0,001 × 40 × 0,03 × 15 and × 20.
		Assert.Equal("0,018", f.QVägg1.Text)
		Assert.Equal("0,024", f.QGolv.Text)
		f.VGT1.Text = "0,5"
		Höj(f.Rumtemp, "Leave")
		Assert.Equal("0,5", f.VGT1.Text)
	End Sub

	<Fact>
	Public Sub Kylrum_BehållerUvärden()
		KYLBEH1.VGTForval = False
		KYLBEH1.VarorVal = "1"
		Dim f As Kylbehov = NyttRum("2")
		Höj(f.Rumtemp, "Leave")
		Assert.Equal("0,424", f.VGT1.Text)
	End Sub

	<Fact>
	Public Sub Ventilation_NormalaOchOftaDörröppningar()
		Dim f As Kylbehov = NyttRum("2")
		' 60 × (1,25 × 70 / √60) / 86400 × 2,05 × (20 − 2)
		Assert.Equal("0,289", f.Ventilationsvärme.Text)
		f.DörrOfta.Checked = True
		Assert.Equal("0,434", f.Ventilationsvärme.Text)
		' A lone minus sign is no number: leaving the field does not check it.
		Meddelanden(Sub() f.Inkommandeluft.Text = "-")
		Höj(f.Inkommandeluft, "Leave")
	End Sub

	<Fact>
	Public Sub Varor_StandardomsättningKylrumOchFrysrum()
		Dim f As Kylbehov = NyttRum("2")
		' 60 × 15 kg / 24 × 3,14 × (18 − 2) / 3600
		Assert.Equal("0,523", f.Totaltkylbehovvaror.Text)
		f.OmsättningM.Checked = True
		Assert.Equal("1,047", f.Totaltkylbehovvaror.Text)
		f.OmsättningN.Checked = True
		f.Rumtemp.Text = "-20"
		' 60 × 2 kg / 24 × 3 × (5 + 20) / 3600
		Assert.Equal("0,104", f.Totaltkylbehovvaror.Text)
		' A temperature that is no number leaves the goods load as it was.
		Meddelanden(Sub() f.Rumtemp.Text = ",")
		Assert.Equal("0,104", f.Totaltkylbehovvaror.Text)
	End Sub

	<Fact>
	Public Sub Varor_AngivnaVärden()
		Dim f As Kylbehov = NyttRum("2")
		f.OmsättningSpec.Checked = True
		f.Mogningsvärme1.Text = "50"
		f.Viktmogning.Text = "2000"
		f.Nedkylningvaror.Text = "1,2"
		Assert.Equal("100,0", f.Mogningsvärmevaror.Text)
		Assert.Equal("101,2", f.Totaltkylbehovvaror.Text)
		Assert.Equal("3", KYLBEH1.VarorVal)
		' Fields that hold no number are not checked when the field is left.
		Meddelanden(Sub() f.Nedkylningvaror.Text = ",")
		Höj(f.Nedkylningvaror, "Leave")
		Meddelanden(Sub() f.Rumtemp.Text = ",")
		Höj(f.Nedkylningvaror, "Leave")
	End Sub

	<Fact>
	Public Sub Övrigvärme_LäserDecimalkommaOchTomtFält()
		Dim f As Kylbehov = NyttRum("2")
		f.Belysning.Text = ""
		f.Belyseffekt.Text = "0,1"
		f.Människor.Text = "0,2"
		Assert.Equal("0,3", f.Övrigvärme.Text)
		f.Människor.Text = ""
		Assert.Equal("0,1", f.Övrigvärme.Text)
		' The area changes while the lighting field holds no number: the lighting load stays.
		Meddelanden(Sub() f.Belysning.Text = ",")
		Assert.Empty(Meddelanden(Sub() f.Längd.Text = "6"))
		Assert.Equal("0,1", f.Belyseffekt.Text)
	End Sub

	<Fact>
	Public Sub Totalt_NettoDrifttidOchSäkerhet()
		Dim f As Kylbehov = NyttRum("2")
		' 0,718 + 0,289 + 0,523 + lighting 0,001 × 20 × 10 × 12 / 24 = 0,1
		Assert.Equal("1,63", f.Netto.Text)
		Assert.Equal("16", f.Komptid.Text)
		Assert.Equal("0,815", f.Komptidsum.Text)
		Assert.Equal("0,245", f.Säksum.Text)
		Assert.Equal("2,69", f.Totalt.Text)
		' Running time 0 would divide by zero: the totals stay.
		f.Komptid.Text = "0"
		Assert.Equal("2,69", f.Totalt.Text)
		' Leaving a field that holds no number: the safety factor warns, the running time waits.
		Meddelanden(Sub() f.Komptid.Text = ",")
		Höj(f.Komptid, "Leave")
		Meddelanden(Sub() f.Säkfaktor.Text = ",")
		Assert.Equal(New String() {"Orimligt värde?"}, Meddelanden(Sub() Höj(f.Säkfaktor, "Leave")))
	End Sub

	<Fact>
	Public Sub Totalt_FrysrumKörKompressornArtonTimmar()
		Dim f As Kylbehov = NyttRum("-20")
		Assert.Equal("18", f.Komptid.Text)
	End Sub

	<Fact>
	Public Sub Ingenoll_TomtHalvskrivetOchNoll()
		For Each text As String In New String() {"", "-", ",", "0", "0,"}
			Assert.True(KYLBEH1.Ingenoll(text), text)
		Next
		Assert.False(KYLBEH1.Ingenoll("0,5"))
		Assert.False(KYLBEH1.Ingenoll("-2"))
	End Sub
End Class
