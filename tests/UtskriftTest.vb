Imports System.Drawing.Printing

''' <summary>
''' The report as the print preview draws it (needs a printer: the CUPS PDF queue).
''' </summary>
Public Class UtskriftTest
	Private Shared Function Sidor(ByVal f As Kylbehov) As Integer
		' The preview controller collects the pages instead of printing them, so the length of its
		' page list is the number of pages drawn.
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
		' The report is printed once per goods mode: the standard turnover, typed values, and the
		' database's goods (VarorVal 4).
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

	''' <summary>
	''' Draws the page on a sheet of the paper turned across (landscape).
	''' </summary>
	Private Class Ark
		Inherits PrintController
		Public Bild As System.Drawing.Bitmap

		Public Overrides Function OnStartPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs) As System.Drawing.Graphics
			' Height and width are swapped to turn the sheet across, so an A4 page becomes 1169
			' wide; a new bitmap is fully transparent.
			Bild = New System.Drawing.Bitmap(e.PageSettings.PaperSize.Height, e.PageSettings.PaperSize.Width)
			Return System.Drawing.Graphics.FromImage(Bild)
		End Function
	End Class

	<Fact>
	Public Sub Rapport_LiggandeHållerHögerMarginalen()
		Dim f As Kylbehov = NyttRum("2")
		KYLBEH1.VarorVal = "1"
		f.PrintDocument1.DefaultPageSettings.Landscape = True
		Dim ark As New Ark()
		f.PrintDocument1.PrintController = ark
		f.PrintDocument1.Print()
		' The amounts are right-aligned on the margin of 75 (A4 across: 1169 wide).
		For x As Integer = ark.Bild.Width - 74 To ark.Bild.Width - 1
			For y As Integer = 0 To ark.Bild.Height - 1
				Assert.Equal(0, CInt(ark.Bild.GetPixel(x, y).A))
			Next
		Next
	End Sub

	<Fact>
	Public Sub Skrivut_HuvudfönstretTarEmotInmatningEfteråt()
		Dim f As Kylbehov = NyttRum("2")
		Dim rubriker As New List(Of String)
		Dim svar As New Timer()
		svar.Interval = 200
		AddHandler svar.Tick, Sub()
			' The start-up messages of the main window's Load are answered first.
			For Each öppen As Form In Application.OpenForms
				If öppen.GetType().Name = "MessageBoxForm" Then
					öppen.Close()
					Exit Sub
				End If
			Next
			' Each time the header form is up, its project text is recorded and replaced, and the
			' form is confirmed; once the preview shows, it is closed.
			If SkrivutHuv.DefInstance.Visible Then
				rubriker.Add(SkrivutHuv.DefInstance.Projekt.Text)
				SkrivutHuv.DefInstance.Projekt.Text = "Provrum 7"
				SkrivutHuv.DefInstance.Command1.PerformClick()
			ElseIf f.PrintPreviewDialog1.Visible Then
				f.PrintPreviewDialog1.Close()
			End If
		End Sub
		svar.Start()
		f.Show()
		f.Skrivut.PerformClick()
		Assert.True(f.Enabled)
		f.Skrivutknp.PerformClick()
		svar.Stop()
		' Two recorded headers mean two print runs, and the second shows the name typed during the
		' first.
		Assert.Equal(2, rubriker.Count)
		Assert.Equal("Provrum 7", rubriker(1))
		' The main window must still take input after each print run.
		Assert.True(f.Enabled)
		f.Close()
	End Sub
End Class
