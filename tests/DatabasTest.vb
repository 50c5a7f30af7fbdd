''' <summary>
''' The food database (Databa2) and the goods from it (Databa1).
''' </summary>
Public Class DatabasTest
	<Fact>
	Public Sub Livsmedel_FörstaGångenKopierasDenMedföljandeFilen()
		Dim mapp As String = NyDatamapp()
		Dim ds As New DBkylbDS()
		Dim antal As Integer = New DBkylbDSTableAdapters.fysikaliskadataTableAdapter().Fill(ds.fysikaliskadata)
		Assert.True(System.IO.File.Exists(mapp & "/vbfdat8_2003.xml"))
		' The supplied file holds seven foods, and the filter checks that a negative freezing
		' point is read back as a number.
		Assert.Equal(7, antal)
		Assert.Equal(1, ds.fysikaliskadata.Select("Vara = 'Äpplen' AND Frysp = -1.1").Length)
	End Sub

	<Fact>
	Public Sub Livsmedel_ÄndradOchNyPostSparasTillNästaStart()
		NyDatamapp()
		Dim f As Databa2 = New Databa2()
		f.FysikaliskadataTableAdapter.Fill(f.DBKylbDS.fysikaliskadata)
		f.DBKylbDS.fysikaliskadata.FindByPostKey(1).Cpkyl = 3.7
		f.DBKylbDS.fysikaliskadata.FindByPostKey(2).Delete()
		Dim ny As DBkylbDS.fysikaliskadataRow = f.DBKylbDS.fysikaliskadata.AddfysikaliskadataRow("Lax", 3.6, 250, 1.9, -2.2, 1000, 0.7, 0)
		' A row added in memory gets a negative key until Update saves it; the reload below then
		' shows it as 8, the next key after the supplied seven.
		Assert.True(ny.PostKey < 0)
		f.FysikaliskadataTableAdapter.Update(f.DBKylbDS.fysikaliskadata)

		' A fresh DataSet is filled from the saved file, so these asserts see what was written and
		' not the rows still in memory.
		Dim igen As New DBkylbDS()
		f.FysikaliskadataTableAdapter.Fill(igen.fysikaliskadata)
		Assert.Equal(3.7, igen.fysikaliskadata.FindByPostKey(1).Cpkyl)
		Assert.Null(igen.fysikaliskadata.FindByPostKey(2))
		Dim lax As DataRow() = igen.fysikaliskadata.Select("Vara = 'Lax'")
		Assert.Equal(8, lax(0)("PostKey"))
		' Seven again: one food was deleted and one was added.
		Assert.Equal(7, igen.fysikaliskadata.Count)
		f.Dispose()
	End Sub

	<Fact>
	Public Sub Livsmedel_NyPostVisasINavigatornOchLämnarDenFöregåendeOrörd()
		NyDatamapp()
		Dim f As New Databa2()
		' Show runs Load, which fills the table, so the navigator starts on the first record.
		f.Show()
		Assert.Equal("Bananer", f.VaraTextBox.Text)
		f.BindingNavigatorAddNewItem.PerformClick()
		' Seven stored rows plus the new one puts the navigator on position 8.
		Assert.Equal("8", f.BindingNavigatorPositionItem.Text)
		Assert.Equal("", f.VaraTextBox.Text)
		' Typed, then the field is left.
		f.VaraTextBox.Text = "Lax"
		' WriteValue pushes the typed text into the row as leaving the field would; without it the
		' new row would still have an empty Vara when saved.
		f.VaraTextBox.DataBindings(0).WriteValue()
		f.SavepostTxt.PerformClick()
		Assert.Equal(8, f.DBKylbDS.fysikaliskadata.Select("Vara = 'Lax'")(0)("PostKey"))
		' Bananer still exists once, so the new record did not overwrite the one shown before it.
		Assert.Equal(1, f.DBKylbDS.fysikaliskadata.Select("Vara = 'Bananer'").Length)
		f.Dispose()
	End Sub

	''' <summary>
	''' Databa1 over the main window at the given room temperature, with one column filled in.
	''' </summary>
	Private Shared Function Varor(ByVal rumtemp As String, ByVal vara As String, ByVal intemp As String, ByVal nedtid As String, ByVal invikt As String) As Databa1
		NyDatamapp()
		' The room temperature is set before Databa1 is made anew, because its results depend on
		' it: at 2 °C apples only cool, and at −20 °C cod freezes.
		Kylbehov.DefInstance.Rumtemp.Text = rumtemp
		Databa1.DefInstance.Close()
		Dim f As Databa1 = Databa1.DefInstance
		f.Show()
		f.vara1.SelectedItem = vara
		f.Intemp1.Text = intemp
		f.Nedtid1.Text = nedtid
		f.Invikt1.Text = invikt
		Return f
	End Function

	<Fact>
	Public Sub Varor_KylsUtanAttFrysa()
		' Apples (Tf −1,1) from 20 °C to 2 °C in 24 h: 1000 × 3,64 × 18 / 86400.
		Dim f As Databa1 = Varor("2", "Äpplen", "20", "24", "1000")
		' Only column 1 is filled, so column 2's cooling field stays empty, and at 2 °C above the
		' freezing point there is neither freezing nor subcooling.
		Assert.Equal("0,01", f.Mogning24h1.Text)
		Assert.Equal("0,758", f.Nedkyl1.Text)
		Assert.Equal("0,0", f.Infrys1.Text)
		Assert.Equal("0,0", f.Underkyl1.Text)
		Assert.Equal("", f.Nedkyl2.Text)
	End Sub

	<Fact>
	Public Sub Varor_FrysesOchUnderkyls()
		' Cod (Tf −2,2) from 5 °C to −20 °C in 10 h, 500 kg.
		Dim f As Databa1 = Varor("-20", "Torsk", "5", "10", "500")
		' The cod passes its −2,2 °C freezing point, so cooling, freezing and subcooling all get a
		' value.
		Assert.Equal("0,0", f.Mogning24h1.Text)
		Assert.Equal("0,378", f.Nedkyl1.Text)
		Assert.Equal("3,764", f.Infrys1.Text)
		Assert.Equal("0,529", f.Underkyl1.Text)
		' A time of zero counts nothing.
		f.Nedtid1.Text = "0"
		Assert.Equal("", f.Infrys1.Text)
	End Sub

	<Fact>
	Public Sub Varor_OKLämnarSummornaTillHuvudfönstret()
		Dim f As Databa1 = Varor("2", "Äpplen", "20", "24", "1000")
		f.Vara2.SelectedItem = "Bananer"
		f.Intemp2.Text = "14"
		f.Nedtid2.Text = "12"
		f.Invikt2.Text = "500"
		' Bananas: ripening 0,06 × 500 × 0,001 = 0,03, cooling 500 × 3,35 × 12 / 43200 = 0,465.
		Assert.Equal("0,465", f.Nedkyl2.Text)
		' Uppdatera is cleared first, so the assert after OK shows that OK set it.
		KYLBEH1.Uppdatera = False
		f.OK.PerformClick()
		Assert.False(f.Visible)
		Assert.True(KYLBEH1.Uppdatera)
		' The ripening sums add up as 0,01 + 0,03 = 0,04, and the cooling sums as 0,758 + 0,465 =
		' 1,223.
		Assert.Equal("0,04", KYLBEH1.Mognadsvärmetot)
		Assert.Equal("1,223", KYLBEH1.kylbehovvaror)
	End Sub

	''' <summary>
	''' The main window activated again, as when focus comes back from another form.
	''' </summary>
	Private Shared Sub Aktivera(ByVal f As Kylbehov)
		' Clearing the recorded form makes the Activated handler see a real switch from another
		' form, not a repeated activation.
		Artinsoft.VB6.Gui.ActivateHelper.myActiveForm = Nothing
		Höj(f, "Activated")
	End Sub

	<Fact>
	Public Sub Varor_EgnaVärdenBlirKvarEfterDatabasensSummor()
		Varor("2", "Äpplen", "18", "24", "2000").OK.PerformClick()
		Dim f As Kylbehov = Kylbehov.DefInstance
		Aktivera(f)
		' 2000 kg × 3,64 × (18 − 2) / 86400 = 1,348.
		Assert.Equal("1,348", f.Nedkylningvaror.Text)
		f.OmsättningSpec.Checked = True
		f.Viktmogning.Text = "1000"
		f.Mogningsvärme1.Text = "0,5"
		f.Nedkylningvaror.Text = "1,2"
		Aktivera(f)
		Assert.Equal("1000", f.Viktmogning.Text)
		' The typed values survive a second activation, and the total is 0,5 + 1,2.
		Assert.Equal("1,7", f.Totaltkylbehovvaror.Text)
		Assert.Equal("3", KYLBEH1.VarorVal)
	End Sub

	<Fact>
	Public Sub Varor_DatabasensVarorEfterEgnaVärdenGerVarutabellen()
		NyDatamapp()
		Dim f As Kylbehov = Kylbehov.DefInstance
		f.Rumtemp.Text = "-20"
		f.OmsättningSpec.Checked = True
		f.Viktmogning.Text = "1000"
		f.Mogningsvärme1.Text = "0,5"
		f.Varorspec.Checked = True
		Varor("-20", "Torsk", "5", "10", "500").OK.PerformClick()
		Aktivera(f)
		' Taking the database's goods after typed values empties the weight field and sets
		' VarorVal to 4.
		Assert.Equal("", f.Viktmogning.Text)
		Assert.Equal("4", KYLBEH1.VarorVal)
	End Sub
End Class
