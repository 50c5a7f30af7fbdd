' Draws a one-page printed report of a cold-room cooling-load calculation onto the page graphics
' when the form's print document asks for a page. Values come from the form's text boxes and
' option controls, from fields of KYLBEH1, and in one goods mode from controls on the Databa1
' default instance. The only arithmetic on data is wall areas and temperature differences, which
' works on raw text because Option Strict Off allows it. Layout uses fixed margins, seven fixed
' column offsets and fixed vertical offsets below the top margin, and right-aligned values are
' placed by measuring their width. The goods section changes height by mode, so a shared offset,
' extra, moves every later row up to close the gap.
Option Strict Off
Option Explicit On

Imports System.Drawing.Text
Imports Artinsoft.VB6.Utils

Partial Friend Class Kylbehov
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Runs once per printed page, but e.HasMorePages is never set to True, so a print run ends
	''' after this single page and anything drawn past the printable area is clipped rather than
	''' continued.
	''' </summary>
	Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
		
		' Antialiased rendering applies to every DrawString below because they all use this same
		' Graphics object.
		e.Graphics.TextRenderingHint = TextRenderingHint.AntiAlias
		Dim marginBottom As Integer
		Dim tomrad As Integer
		Dim tomrad2 As Integer
		Dim tomrad4 As Integer
		Dim tomrad3 As Integer
		Dim mätdat As String
		Dim maxbredd As Integer
		Dim maxhojd As Integer
		Dim marginLeft, marginTop, marginRight As Integer
		Dim x1qq, x2qq, x3qq, x4qq, x5qq, x6qq, x7qq As Integer
		Dim mysizeF As System.Drawing.SizeF
		Dim myFont As System.Drawing.Font
		Dim extra As Integer
		Dim printText As String
		
		' The document's default margins are read here but overwritten with fixed values just
		' below, so margins chosen in a dialog or printer driver don't affect the layout.
		Dim margins As System.Drawing.Printing.Margins = PrintDocument1.DefaultPageSettings.Margins
		marginLeft = margins.Left
		marginRight = margins.Right
		marginTop = margins.Top
		marginBottom = margins.Bottom
		margins = Nothing
		' Units are those of the page graphics, hundredths of an inch by default for printing, so
		' 75 is three quarters of an inch.
		marginLeft = 75
		marginRight = 75
		marginTop = 40
		marginBottom = 40
		extra = 0
		Dim displayRectangle As System.Drawing.Printing.PaperSize = PrintDocument1.DefaultPageSettings.PaperSize
		' Printable width is taken from the default paper size, not from e.PageSettings. For A4,
		' which is 827 by 1169 hundredths of an inch, portrait width is 827 - 75 - 75 = 677.
		maxbredd = displayRectangle.Width - marginLeft - marginRight
		maxhojd = displayRectangle.Height - marginTop - marginBottom
		displayRectangle = Nothing
		' PaperSize reports portrait dimensions, so landscape swaps width and height. A4 landscape
		' width becomes 1169 - 150 = 1019.
		If e.PageSettings.Landscape Then
			Dim ÖversätterLandscape As System.Drawing.Printing.PaperSize = PrintDocument1.DefaultPageSettings.PaperSize
			
			maxbredd = ÖversätterLandscape.Height - marginLeft - marginRight
			maxhojd = ÖversätterLandscape.Width - marginTop - marginBottom
			ÖversätterLandscape = Nothing
		End If
		
		' tomrad2 is the x of the right margin (752 for A4 portrait). Every right-aligned value
		' and every section rule ends here, with values drawn at tomrad2 minus their measured
		' width.
		tomrad2 = marginLeft + maxbredd
		
		' These are the column positions for the tables. The last starts 550 past the left margin,
		' so narrow paper can clip it.
		x1qq = marginLeft
		x2qq = marginLeft + 20
		x3qq = marginLeft + 145
		x4qq = marginLeft + 230
		x5qq = marginLeft + 310
		x6qq = marginLeft + 425
		x7qq = marginLeft + 550
		
		' mätdat first holds the print timestamp, with two spaces between date and time. After the
		' header it is reused as scratch for each formatted area and temperature difference.
		mätdat = Date.Now.ToString("yyyy-MM-dd  HH:mm")
		myFont = New System.Drawing.Font("Times New Roman", 28, System.Drawing.FontStyle.Bold)
		Dim printTextTitle As String
		' The heading comes from the application's assembly title, so changing that title changes
		' the printed heading.
		printTextTitle = My.Application.Info.Title
		'Rita rubrik
		' The page's centre, across its width in either orientation.
		tomrad3 = CInt((marginLeft + maxbredd + marginRight) / 2)
		mysizeF = e.Graphics.MeasureString(printTextTitle, myFont)
		' Subtracting half the measured width from the centre centres the text, and assigning to
		' Integer rounds the Double. For A4 portrait, CInt(827 / 2) rounds 413.5 to the even 414,
		' so a title 300 wide starts at 414 - 150 = 264.
		tomrad4 = mysizeF.Width / 2
		'Print the next line of text.
		e.Graphics.DrawString(printTextTitle, myFont, Brushes.Black, tomrad3 - tomrad4, marginTop)
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Regular)
		printText = "Copyright 2011, Nils Exempelsson  Tel 08-1234567."
		mysizeF = e.Graphics.MeasureString(printText, myFont)
		tomrad4 = mysizeF.Width / 2
		' The second header line sits 48 units below the top of the 28-point title so the two do
		' not overlap.
		e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad3 - tomrad4, marginTop + 48)
		' The header row puts the project at the left margin, the site roughly centred but shifted
		' 20 units left, and the date right-aligned to tomrad2, all at marginTop + 80.
		e.Graphics.DrawString("Projekt: " & KYLBEH1.Proj, myFont, Brushes.Black, x1qq, marginTop + 80)
		
		mysizeF = e.Graphics.MeasureString("Anläggning: " & KYLBEH1.Anl, myFont)
		tomrad4 = mysizeF.Width / 2
		e.Graphics.DrawString("Anläggning: " & KYLBEH1.Anl, myFont, Brushes.Black, tomrad3 - tomrad4 - 20, marginTop + 80)
		mysizeF = e.Graphics.MeasureString("Datum: " & mätdat, myFont)
		tomrad4 = mysizeF.Width
		e.Graphics.DrawString("Datum: " & mätdat, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + 80)
		
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Bold)
		e.Graphics.DrawString("Transmission", myFont, Brushes.Black, x1qq, marginTop + 110)
		' Each section heading gets a rule. Measuring the heading with a trailing space gives the
		' gap where the line starts, and half the measured height puts the line through the middle
		' of the text, running to the right margin.
		mysizeF = e.Graphics.MeasureString("Transmission ", myFont)
		tomrad4 = mysizeF.Width
		mysizeF = e.Graphics.MeasureString("Transmission ", myFont)
		tomrad = mysizeF.Height / 2
		e.Graphics.DrawLine(System.Drawing.Pens.Black, marginLeft + tomrad4, marginTop + 110 + tomrad, tomrad2, marginTop + 110 + tomrad)
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Regular)
		' Room dimensions and derived values are printed exactly as typed in their boxes, without
		' reformatting.
		e.Graphics.DrawString("Längd L = " & Längd.Text & " m", myFont, Brushes.Black, x2qq, marginTop + 135)
		e.Graphics.DrawString("Bredd B = " & Bredd.Text & " m", myFont, Brushes.Black, x4qq, marginTop + 135)
		e.Graphics.DrawString("Höjd H = " & Höjd.Text & " m", myFont, Brushes.Black, x6qq, marginTop + 135)
		e.Graphics.DrawString("Rumsvolym: " & Volym.Text & " m³", myFont, Brushes.Black, x2qq, marginTop + 160)
		e.Graphics.DrawString("Golvyta: " & Yta.Text & " m²", myFont, Brushes.Black, x4qq, marginTop + 160)
		e.Graphics.DrawString("Rumstemperatur: " & Rumtemp.Text & " °C", myFont, Brushes.Black, x6qq, marginTop + 160)
		
		' Column headings for the six-row table. In the units row below, the last two columns are
		' shifted 25 units right to sit under their wider headings.
		e.Graphics.DrawString("Yta", myFont, Brushes.Black, x3qq, marginTop + 190)
		e.Graphics.DrawString("DT", myFont, Brushes.Black, x4qq, marginTop + 190)
		e.Graphics.DrawString("U-Värde", myFont, Brushes.Black, x5qq, marginTop + 190)
		e.Graphics.DrawString("OmgTemp", myFont, Brushes.Black, x6qq, marginTop + 190)
		e.Graphics.DrawString("Värmeflöde", myFont, Brushes.Black, x7qq, marginTop + 190)
		e.Graphics.DrawString("[m²]", myFont, Brushes.Black, x3qq, marginTop + 215)
		e.Graphics.DrawString("[K]", myFont, Brushes.Black, x4qq, marginTop + 215)
		e.Graphics.DrawString("[W/m²K]", myFont, Brushes.Black, x5qq, marginTop + 215)
		e.Graphics.DrawString("[°C]", myFont, Brushes.Black, x6qq + 25, marginTop + 215)
		e.Graphics.DrawString("[kW]", myFont, Brushes.Black, x7qq + 25, marginTop + 215)
		'Tabell
		e.Graphics.DrawString("Vägg1 L*H", myFont, Brushes.Black, x2qq, marginTop + 240)
		' With Option Strict Off, both texts are converted to numbers before multiplying. Text
		' that doesn't convert, including an empty box, throws out of this handler. Format
		' "###0.0" keeps one decimal, so 5 by 3 m prints "15.0".
		mätdat = StringsHelper.Format(Längd.Text * Höjd.Text, "###0.0")
		e.Graphics.DrawString(mätdat, myFont, Brushes.Black, x3qq + 5, marginTop + 240)
		
		' DT is surrounding temperature minus room temperature, so 20 and -18 give 38 and print
		' "38.0". It is positive whenever the surroundings are warmer than the room.
		mätdat = StringsHelper.Format(Omgvägg1.Text - Rumtemp.Text, "###0.0")
		e.Graphics.DrawString(mätdat, myFont, Brushes.Black, x4qq, marginTop + 240)
		' U-value, surrounding temperature and heat flow are copied from their boxes unformatted,
		' each nudged right within its column by a hand-set offset.
		e.Graphics.DrawString(VGT1.Text, myFont, Brushes.Black, x5qq + 15, marginTop + 240)
		e.Graphics.DrawString(Omgvägg1.Text, myFont, Brushes.Black, x6qq + 30, marginTop + 240)
		e.Graphics.DrawString(QVägg1.Text, myFont, Brushes.Black, x7qq + 25, marginTop + 240)
		'Tabell
		e.Graphics.DrawString("Vägg2 L*H", myFont, Brushes.Black, x2qq, marginTop + 265)
		mätdat = StringsHelper.Format(Längd.Text * Höjd.Text, "###0.0")
		e.Graphics.DrawString(mätdat, myFont, Brushes.Black, x3qq + 5, marginTop + 265)
		
		mätdat = StringsHelper.Format(Omgvägg2.Text - Rumtemp.Text, "###0.0")
		e.Graphics.DrawString(mätdat, myFont, Brushes.Black, x4qq, marginTop + 265)
		e.Graphics.DrawString(VGT2.Text, myFont, Brushes.Black, x5qq + 15, marginTop + 265)
		e.Graphics.DrawString(Omgvägg2.Text, myFont, Brushes.Black, x6qq + 30, marginTop + 265)
		e.Graphics.DrawString(QVägg2.Text, myFont, Brushes.Black, x7qq + 25, marginTop + 265)
		'Tabell
		e.Graphics.DrawString("Vägg3 B*H", myFont, Brushes.Black, x2qq, marginTop + 290)
		' Walls 3 and 4 use width by height for their area, while walls 1 and 2 use length by
		' height.
		mätdat = StringsHelper.Format(Bredd.Text * Höjd.Text, "###0.0")
		e.Graphics.DrawString(mätdat, myFont, Brushes.Black, x3qq + 5, marginTop + 290)
		
		mätdat = StringsHelper.Format(Omgvägg3.Text - Rumtemp.Text, "###0.0")
		e.Graphics.DrawString(mätdat, myFont, Brushes.Black, x4qq, marginTop + 290)
		e.Graphics.DrawString(VGT3.Text, myFont, Brushes.Black, x5qq + 15, marginTop + 290)
		e.Graphics.DrawString(Omgvägg3.Text, myFont, Brushes.Black, x6qq + 30, marginTop + 290)
		e.Graphics.DrawString(QVägg3.Text, myFont, Brushes.Black, x7qq + 25, marginTop + 290)
		'Tabell
		e.Graphics.DrawString("Vägg4 B*H", myFont, Brushes.Black, x2qq, marginTop + 315)
		mätdat = StringsHelper.Format(Bredd.Text * Höjd.Text, "###0.0")
		e.Graphics.DrawString(mätdat, myFont, Brushes.Black, x3qq + 5, marginTop + 315)
		
		mätdat = StringsHelper.Format(Omgvägg4.Text - Rumtemp.Text, "###0.0")
		e.Graphics.DrawString(mätdat, myFont, Brushes.Black, x4qq, marginTop + 315)
		e.Graphics.DrawString(VGT4.Text, myFont, Brushes.Black, x5qq + 15, marginTop + 315)
		e.Graphics.DrawString(Omgvägg4.Text, myFont, Brushes.Black, x6qq + 30, marginTop + 315)
		e.Graphics.DrawString(QVägg4.Text, myFont, Brushes.Black, x7qq + 25, marginTop + 315)
		' Floor and ceiling both take width by length as their area.
		e.Graphics.DrawString("Golv B*L", myFont, Brushes.Black, x2qq, marginTop + 340)
		mätdat = StringsHelper.Format(Bredd.Text * Längd.Text, "###0.0")
		e.Graphics.DrawString(mätdat, myFont, Brushes.Black, x3qq + 5, marginTop + 340)
		
		mätdat = StringsHelper.Format(OmgGolv.Text - Rumtemp.Text, "###0.0")
		e.Graphics.DrawString(mätdat, myFont, Brushes.Black, x4qq, marginTop + 340)
		e.Graphics.DrawString(VGT5.Text, myFont, Brushes.Black, x5qq + 15, marginTop + 340)
		e.Graphics.DrawString(OmgGolv.Text, myFont, Brushes.Black, x6qq + 30, marginTop + 340)
		e.Graphics.DrawString(QGolv.Text, myFont, Brushes.Black, x7qq + 25, marginTop + 340)
		e.Graphics.DrawString("Tak B*L", myFont, Brushes.Black, x2qq, marginTop + 365)
		mätdat = StringsHelper.Format(Bredd.Text * Längd.Text, "###0.0")
		e.Graphics.DrawString(mätdat, myFont, Brushes.Black, x3qq + 5, marginTop + 365)
		
		mätdat = StringsHelper.Format(OmgTak.Text - Rumtemp.Text, "###0.0")
		e.Graphics.DrawString(mätdat, myFont, Brushes.Black, x4qq, marginTop + 365)
		e.Graphics.DrawString(VGT5.Text, myFont, Brushes.Black, x5qq + 15, marginTop + 365)
		e.Graphics.DrawString(OmgTak.Text, myFont, Brushes.Black, x6qq + 30, marginTop + 365)
		e.Graphics.DrawString(QTak.Text, myFont, Brushes.Black, x7qq + 25, marginTop + 365)
		'Transmissionsvärme
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Bold)
		' The transmission subtotal is right-aligned one 25-unit row below the ceiling row.
		' Sections step down the page in rows of 25 units.
		printText = StringsHelper.Format("Transmissionsvärme: " & QTransmission.Text & " kW", "###0.0")
		mysizeF = e.Graphics.MeasureString(printText, myFont)
		tomrad4 = mysizeF.Width
		e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + 390)
		
		'ventilation
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Bold)
		' Same heading-and-rule pattern as Transmission, starting at marginTop + 415.
		e.Graphics.DrawString("Ventilationvärme", myFont, Brushes.Black, x1qq, marginTop + 415)
		mysizeF = e.Graphics.MeasureString("Ventilationvärme ", myFont)
		tomrad4 = mysizeF.Width
		mysizeF = e.Graphics.MeasureString("Ventilationvärme ", myFont)
		tomrad = mysizeF.Height / 2
		e.Graphics.DrawLine(System.Drawing.Pens.Black, marginLeft + tomrad4, marginTop + 415 + tomrad, tomrad2, marginTop + 415 + tomrad)
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Regular)
		' Air change rate comes from a KYLBEH1 field rather than a text box and is formatted
		' "#0.#", giving at most one decimal.
		printText = StringsHelper.Format("Luftomsättning: " & StringsHelper.Format(KYLBEH1.Nomsättning, "#0.#") & " ggr/dygn")
		e.Graphics.DrawString(printText, myFont, Brushes.Black, x2qq, marginTop + 440)
		
		printText = StringsHelper.Format("Inkommande lufttemperatur: " & Inkommandeluft.Text & " °C")
		' Incoming air temperature shares the row, starting at column x5qq.
		e.Graphics.DrawString(printText, myFont, Brushes.Black, x5qq, marginTop + 440)
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Bold)
		printText = StringsHelper.Format("Ventilationsvärme: " & Ventilationsvärme.Text & " kW", "###0.0")
		mysizeF = e.Graphics.MeasureString(printText, myFont)
		tomrad4 = mysizeF.Width
		e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + 465)
		
		'Behov för varor
		
		'Titel Varor Varuinloggning
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Bold)
		' Goods section. Its rows depend on the goods mode, and extra records how much shorter
		' than the full mode-"4" layout the section is.
		e.Graphics.DrawString("Varor", myFont, Brushes.Black, x1qq, marginTop + 490)
		mysizeF = e.Graphics.MeasureString("Varor ", myFont)
		tomrad4 = mysizeF.Width
		mysizeF = e.Graphics.MeasureString("Varor ", myFont)
		tomrad = mysizeF.Height / 2
		e.Graphics.DrawLine(System.Drawing.Pens.Black, marginLeft + tomrad4, marginTop + 490 + tomrad, tomrad2, marginTop + 490 + tomrad)
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Regular)
		
		' When OmsättningN or OmsättningM is checked, three rows at 515, 540 and 565 show loaded
		' weight, specific heat and temperature drop. Setting extra to -175 moves the goods total
		' from 765 to 590, one row below the last row drawn.
		If OmsättningN.Checked = True Or OmsättningM.Checked = True Then
			extra = -175
			printText = StringsHelper.Format("Varuinlastning: " & StringsHelper.Format(KYLBEH1.Inlastvikt, "#0.#") & " Kg/dygn")
			e.Graphics.DrawString(printText, myFont, Brushes.Black, x2qq, marginTop + 515)
			printText = StringsHelper.Format("Specifikvärme: " & StringsHelper.Format(KYLBEH1.Cpvara, "#0.#") & " KJ/KgK")
			e.Graphics.DrawString(printText, myFont, Brushes.Black, x2qq, marginTop + 540)
			printText = StringsHelper.Format("Temperatursänkning på vara: " & StringsHelper.Format(KYLBEH1.Nedkyls, "#0.#") & " K")
			e.Graphics.DrawString(printText, myFont, Brushes.Black, x2qq, marginTop + 565)
		End If
		' Mode "3" draws two rows, at 515 and 540, with ripening heat and cooling of goods, each
		' with a right-aligned kW value. Setting extra to -200 puts the goods total at 565. This
		' check runs after the previous one, so its extra wins if both conditions hold.
		If KYLBEH1.VarorVal = "3" Then
			extra = -200
			printText = StringsHelper.Format("Mogningsvärme på varor: " & StringsHelper.Format(Mogningsvärme1.Text, "#0.#") & " W/Kg")
			e.Graphics.DrawString(printText, myFont, Brushes.Black, x2qq, marginTop + 515)
			printText = StringsHelper.Format("Inlastning " & Viktmogning.Text & " Kg/dygn")
			e.Graphics.DrawString(printText, myFont, Brushes.Black, x5qq + 50, marginTop + 515)
			printText = StringsHelper.Format(Mogningsvärmevaror.Text & " kW")
			mysizeF = e.Graphics.MeasureString(printText, myFont)
			tomrad4 = mysizeF.Width
			e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + 515)
			e.Graphics.DrawString("Nedkylning av varor: ", myFont, Brushes.Black, x2qq, marginTop + 540)
			printText = StringsHelper.Format(Nedkylningvaror.Text & " kW")
			mysizeF = e.Graphics.MeasureString(printText, myFont)
			tomrad4 = mysizeF.Width
			e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + 540)
		End If
		' Mode "4" prints a four-column table from controls on the Databa1 default instance, in
		' rows 515 to 690, then two totals at 715 and 740. Setting extra to 0 keeps the goods
		' total at 765. If no condition matches, extra stays 0 from its start value and the goods
		' area above the total is left empty.
		If KYLBEH1.VarorVal = "4" Then
			extra = 0
			' The first row holds the four goods names. Value rows below are offset further right
			' per column (x4qq + 5, x5qq + 25, x6qq + 40, x7qq + 52).
			e.Graphics.DrawString(Databa1.DefInstance.vara1.Text, myFont, Brushes.Black, x4qq - 15, marginTop + 515)
			e.Graphics.DrawString(Databa1.DefInstance.Vara2.Text, myFont, Brushes.Black, x5qq + 4, marginTop + 515)
			e.Graphics.DrawString(Databa1.DefInstance.Vara3.Text, myFont, Brushes.Black, x6qq + 17, marginTop + 515)
			e.Graphics.DrawString(Databa1.DefInstance.Vara4.Text, myFont, Brushes.Black, x7qq + 30, marginTop + 515)
			e.Graphics.DrawString("Inlastningstemp.[°C]", myFont, Brushes.Black, x2qq, marginTop + 540)
			e.Graphics.DrawString(Databa1.DefInstance.Intemp1.Text, myFont, Brushes.Black, x4qq + 5, marginTop + 540)
			e.Graphics.DrawString(Databa1.DefInstance.Intemp2.Text, myFont, Brushes.Black, x5qq + 25, marginTop + 540)
			e.Graphics.DrawString(Databa1.DefInstance.Intemp3.Text, myFont, Brushes.Black, x6qq + 40, marginTop + 540)
			e.Graphics.DrawString(Databa1.DefInstance.Intemp4.Text, myFont, Brushes.Black, x7qq + 52, marginTop + 540)
			e.Graphics.DrawString("Nedkylningstid[Tim]", myFont, Brushes.Black, x2qq, marginTop + 565)
			e.Graphics.DrawString(Databa1.DefInstance.Nedtid1.Text, myFont, Brushes.Black, x4qq + 5, marginTop + 565)
			e.Graphics.DrawString(Databa1.DefInstance.Nedtid2.Text, myFont, Brushes.Black, x5qq + 25, marginTop + 565)
			e.Graphics.DrawString(Databa1.DefInstance.Nedtid3.Text, myFont, Brushes.Black, x6qq + 40, marginTop + 565)
			e.Graphics.DrawString(Databa1.DefInstance.Nedtid4.Text, myFont, Brushes.Black, x7qq + 52, marginTop + 565)
			e.Graphics.DrawString("Varuinlastning[Kg]", myFont, Brushes.Black, x2qq, marginTop + 590)
			e.Graphics.DrawString(Databa1.DefInstance.Invikt1.Text, myFont, Brushes.Black, x4qq + 5, marginTop + 590)
			e.Graphics.DrawString(Databa1.DefInstance.Invikt2.Text, myFont, Brushes.Black, x5qq + 25, marginTop + 590)
			e.Graphics.DrawString(Databa1.DefInstance.Invikt3.Text, myFont, Brushes.Black, x6qq + 40, marginTop + 590)
			e.Graphics.DrawString(Databa1.DefInstance.Invikt4.Text, myFont, Brushes.Black, x7qq + 52, marginTop + 590)
			e.Graphics.DrawString("Mognadsvärme[kW]", myFont, Brushes.Black, x2qq, marginTop + 615)
			e.Graphics.DrawString(Databa1.DefInstance.Mogning24h1.Text, myFont, Brushes.Black, x4qq + 5, marginTop + 615)
			e.Graphics.DrawString(Databa1.DefInstance.Mogning24h2.Text, myFont, Brushes.Black, x5qq + 25, marginTop + 615)
			e.Graphics.DrawString(Databa1.DefInstance.Mogning24h3.Text, myFont, Brushes.Black, x6qq + 40, marginTop + 615)
			e.Graphics.DrawString(Databa1.DefInstance.Mogning24h4.Text, myFont, Brushes.Black, x7qq + 52, marginTop + 615)
			e.Graphics.DrawString("Nedkylning[kW]", myFont, Brushes.Black, x2qq, marginTop + 640)
			e.Graphics.DrawString(Databa1.DefInstance.Nedkyl1.Text, myFont, Brushes.Black, x4qq + 5, marginTop + 640)
			e.Graphics.DrawString(Databa1.DefInstance.Nedkyl2.Text, myFont, Brushes.Black, x5qq + 25, marginTop + 640)
			e.Graphics.DrawString(Databa1.DefInstance.Nedkyl3.Text, myFont, Brushes.Black, x6qq + 40, marginTop + 640)
			e.Graphics.DrawString(Databa1.DefInstance.Nedkyl4.Text, myFont, Brushes.Black, x7qq + 52, marginTop + 640)
			e.Graphics.DrawString("Infrysning[kW]", myFont, Brushes.Black, x2qq, marginTop + 665)
			e.Graphics.DrawString(Databa1.DefInstance.Infrys1.Text, myFont, Brushes.Black, x4qq + 5, marginTop + 665)
			e.Graphics.DrawString(Databa1.DefInstance.Infrys2.Text, myFont, Brushes.Black, x5qq + 25, marginTop + 665)
			e.Graphics.DrawString(Databa1.DefInstance.Infrys3.Text, myFont, Brushes.Black, x6qq + 40, marginTop + 665)
			e.Graphics.DrawString(Databa1.DefInstance.Infrys4.Text, myFont, Brushes.Black, x7qq + 52, marginTop + 665)
			e.Graphics.DrawString("Underkylning[kW]", myFont, Brushes.Black, x2qq, marginTop + 690)
			e.Graphics.DrawString(Databa1.DefInstance.Underkyl1.Text, myFont, Brushes.Black, x4qq + 5, marginTop + 690)
			e.Graphics.DrawString(Databa1.DefInstance.Underkyl2.Text, myFont, Brushes.Black, x5qq + 25, marginTop + 690)
			e.Graphics.DrawString(Databa1.DefInstance.Underkyl3.Text, myFont, Brushes.Black, x6qq + 40, marginTop + 690)
			e.Graphics.DrawString(Databa1.DefInstance.Underkyl4.Text, myFont, Brushes.Black, x7qq + 52, marginTop + 690)
			
			' The final temperature of the goods is printed as the room temperature text.
			printText = StringsHelper.Format("Sluttemperatur varor: " & Rumtemp.Text & " °C")
			e.Graphics.DrawString(printText, myFont, Brushes.Black, x2qq, marginTop + 715)
			
			mysizeF = e.Graphics.MeasureString("Varor ", myFont)
			tomrad4 = mysizeF.Width
			printText = StringsHelper.Format("Mognadsvärme: " & Mogningsvärmevaror.Text & " kW")
			mysizeF = e.Graphics.MeasureString(printText, myFont)
			tomrad4 = mysizeF.Width
			e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + 715)
			
			
			printText = StringsHelper.Format("Kylning av varor: " & Nedkylningvaror.Text & " kW")
			mysizeF = e.Graphics.MeasureString(printText, myFont)
			tomrad4 = mysizeF.Width
			e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + 740)
		End If
		
		
		
		' From here every y adds extra, so the rest of the page moves up together with the goods
		' section. With extra = 0, the last line lands at marginTop + 1065 = 1105.
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Bold)
		printText = StringsHelper.Format("Kylbehov för varor: " & Totaltkylbehovvaror.Text & " kW")
		mysizeF = e.Graphics.MeasureString(printText, myFont)
		tomrad4 = mysizeF.Width
		e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + extra + 765)
		
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Bold)
		e.Graphics.DrawString("Övrig värmeavgivning", myFont, Brushes.Black, x1qq, marginTop + extra + 790)
		mysizeF = e.Graphics.MeasureString("Övrig värmeavgivning ", myFont)
		tomrad4 = mysizeF.Width
		mysizeF = e.Graphics.MeasureString("Övrig värmeavgivning ", myFont)
		tomrad = mysizeF.Height / 2
		e.Graphics.DrawLine(System.Drawing.Pens.Black, marginLeft + tomrad4, marginTop + extra + 790 + tomrad, tomrad2, marginTop + extra + 790 + tomrad)
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Regular)
		
		' When belysfast is "0", lighting shows its W/m² and daily hours. Any other value prints
		' only the label. In both cases Belyseffekt is printed right-aligned on the same row.
		If KYLBEH1.belysfast = "0" Then
			printText = StringsHelper.Format("Belysning: " & Belysning.Text & " W/m²   Drifttid " & Belystid.Text & " Tim/dygn")
			e.Graphics.DrawString(printText, myFont, Brushes.Black, x2qq, marginTop + extra + 815)
		Else
			e.Graphics.DrawString("Belysning: ", myFont, Brushes.Black, x2qq, marginTop + extra + 815)
		End If
		printText = StringsHelper.Format(Belyseffekt.Text & " kW")
		mysizeF = e.Graphics.MeasureString(printText, myFont)
		tomrad4 = mysizeF.Width
		e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + extra + 815)
		' Each row here pairs a label at x2qq with a kW value right-aligned at tomrad2, 25 units
		' below the previous row.
		e.Graphics.DrawString("Övrigt: ", myFont, Brushes.Black, x2qq, marginTop + extra + 840)
		printText = StringsHelper.Format(Människor.Text & " kW")
		mysizeF = e.Graphics.MeasureString(printText, myFont)
		tomrad4 = mysizeF.Width
		e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + extra + 840)
		e.Graphics.DrawString("Fläktar: ", myFont, Brushes.Black, x2qq, marginTop + extra + 865)
		printText = StringsHelper.Format(Fläktmotorer.Text & " kW")
		mysizeF = e.Graphics.MeasureString(printText, myFont)
		tomrad4 = mysizeF.Width
		e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + extra + 865)
		e.Graphics.DrawString("Avfrostningsvärme: ", myFont, Brushes.Black, x2qq, marginTop + extra + 890)
		printText = StringsHelper.Format(Avfrostv.Text & " kW")
		mysizeF = e.Graphics.MeasureString(printText, myFont)
		tomrad4 = mysizeF.Width
		e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + extra + 890)
		
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Bold)
		' The bold subtotal closes the section one row below the defrost row, at marginTop + extra
		' + 915.
		printText = StringsHelper.Format("Övrig värmeavgivning: " & Övrigvärme.Text & " kW")
		mysizeF = e.Graphics.MeasureString(printText, myFont)
		tomrad4 = mysizeF.Width
		e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + extra + 915)
		
		
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Bold)
		' The font is still bold from the subtotal, so both the heading and the following
		' net-requirement row print bold.
		e.Graphics.DrawString("Resultat", myFont, Brushes.Black, x1qq, marginTop + extra + 940)
		mysizeF = e.Graphics.MeasureString("Resultat ", myFont)
		tomrad4 = mysizeF.Width
		mysizeF = e.Graphics.MeasureString("Resultat ", myFont)
		tomrad = mysizeF.Height / 2
		e.Graphics.DrawLine(System.Drawing.Pens.Black, marginLeft + tomrad4, marginTop + extra + 940 + tomrad, tomrad2, marginTop + extra + 940 + tomrad)
		e.Graphics.DrawString("Nettobehov: ", myFont, Brushes.Black, x2qq, marginTop + extra + 965)
		printText = StringsHelper.Format(Netto.Text & " kW")
		mysizeF = e.Graphics.MeasureString(printText, myFont)
		tomrad4 = mysizeF.Width
		e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + extra + 965)
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Regular)
		' Compressor runtime comes from its text box, but the right-hand kW value is
		' KYLBEH1.Komptidsumma, not a box.
		printText = StringsHelper.Format("Kompressorns drifttid: " & Komptid.Text & " Tim/dygn")
		e.Graphics.DrawString(printText, myFont, Brushes.Black, x2qq, marginTop + extra + 990)
		printText = StringsHelper.Format(KYLBEH1.Komptidsumma & " kW")
		mysizeF = e.Graphics.MeasureString(printText, myFont)
		tomrad4 = mysizeF.Width
		e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + extra + 990)
		' The safety line shows the percentage and the base value KYLBEH1.säk it applies to. The
		' right-hand value is KYLBEH1.Säksumma.
		printText = StringsHelper.Format("Säkerhetsfaktor: " & Säkfaktor.Text & "% av " & KYLBEH1.säk & " kW")
		e.Graphics.DrawString(printText, myFont, Brushes.Black, x2qq, marginTop + extra + 1015)
		printText = StringsHelper.Format(KYLBEH1.Säksumma & " kW")
		mysizeF = e.Graphics.MeasureString(printText, myFont)
		tomrad4 = mysizeF.Width
		e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + extra + 1015)
		
		
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Bold)
		' The grand total is right-aligned at marginTop + extra + 1040, the last bold row.
		printText = StringsHelper.Format("Totalt kyleffektbehov för kylrummet: " & Totalt.Text & " kW")
		mysizeF = e.Graphics.MeasureString(printText, myFont)
		tomrad4 = mysizeF.Width
		e.Graphics.DrawString(printText, myFont, Brushes.Black, tomrad2 - tomrad4, marginTop + extra + 1040)
		myFont = New System.Drawing.Font("Times New Roman", 14, System.Drawing.FontStyle.Regular)
		' The closing line is indented 20 units from the left margin, one row below the grand
		' total.
		e.Graphics.DrawString("Användaren ansvarar ensamt för resultatet.", myFont, Brushes.Black, x1qq + 20, marginTop + extra + 1065)
		
	End Sub
End Class
