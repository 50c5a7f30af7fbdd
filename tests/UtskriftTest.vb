Imports System.Drawing.Printing

''' <summary>
''' The report as the print preview draws it (needs a printer: the CUPS PDF queue).
''' </summary>
Public Class UtskriftTest
	Private Shared Function Sidor(ByVal f As Kylbehov) As Integer
		Dim förhandsvisning As New PreviewPrintController()
		f.PrintDocument1.PrintController = förhandsvisning
		f.PrintDocument1.Print()
		Return förhandsvisning.GetPreviewPageInfo().Length
	End Function

	<Fact>
	Public Sub Rapport_EnSidaIVarjeVarulage()
		Dim f As Kylbehov = NyttRum("2")
		KYLBEH1.Proj = "Projekt 1"
		KYLBEH1.Anl = "Kyl 1"
		KYLBEH1.VarorVal = "1"
		Assert.Equal(1, Sidor(f))
		f.OmsättningSpec.Checked = True
		f.Mogningsvärme1.Text = "50"
		f.Viktmogning.Text = "2000"
		Assert.Equal(1, Sidor(f))
		NyDatamapp()
		Databa1.DefInstance.Show()
		Databa1.DefInstance.vara1.SelectedItem = "Äpplen"
		Databa1.DefInstance.Hide()
		f.Varorspec.Checked = True
		Assert.Equal("4", KYLBEH1.VarorVal)
		Assert.Equal(1, Sidor(f))
	End Sub
End Class
