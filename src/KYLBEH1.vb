Option Strict Off
Option Explicit On
''' <summary>
''' Values shared between the forms: the main window, the U-value form, the goods form and the
''' print header.
''' </summary>
Module KYLBEH1
	' Print header (SkrivutHuv)
	Public Proj As String
	Public Anl As String
	' "1" pins a value the user typed over, "0" lets it be computed.
	Public Avfrostfast As String
	Public Fläktfast As String
	Public belysfast As String
	' Goods mode: "1" OmsättningN, "2" OmsättningM, "3" OmsättningSpec, "4" Varorspec.
	Public VarorVal As String
	' Goods totals handed back to the main window when Uppdatera is set.
	Public Uppdatera As Boolean
	Public Mognadsvärmetot As String
	Public kylbehovvaror As String
	' Standard goods turnover
	Public Inlastvikt As String
	Public Nedkyls As String
	Public Cpvara As String
	' Totals
	Public Komptidsumma As String
	Public Säksumma As String
	Public säk As Double
	Public Nomsättning As Double
	Public koll As String
	Public Sökväg As String
	Public Rumtemperatur As String
	Public Rumtempändrat As Boolean
	Public VGTForval As Boolean
	Public CancelPrinting As Integer

	' U-value form: Väljare is the surface (1-4 walls, 5 floor, 6 roof, 7 none), VGGT1 the
	' result handed back.
	Public Väljare As Integer
	Public VGGT1 As String
	Public Värmeledningstal As Double
	Public Material(19) As Double
	Public ÄndraVägg1, ÄndraVägg2, ÄndraVägg3, ÄndraVägg4, ÄndraGolv, ÄndraTak, Ändranågon As Boolean
	Public Vägg1sol, Vägg2sol, Vägg3sol, Vägg4sol, Golvsol, Taksol As CheckState
	Public Vägg1Skikt1, Vägg1Skikt2, Vägg1Skikt3, Vägg1Skikt4 As String
	Public Vägg2Skikt1, Vägg2Skikt2, Vägg2Skikt3, Vägg2Skikt4 As String
	Public Vägg3Skikt1, Vägg3Skikt2, Vägg3Skikt3, Vägg3Skikt4 As String
	Public Vägg4Skikt1, Vägg4Skikt2, Vägg4Skikt3, Vägg4Skikt4 As String
	Public GolvSkikt1, GolvSkikt2, GolvSkikt3, GolvSkikt4 As String
	Public TakSkikt1, TakSkikt2, TakSkikt3, TakSkikt4 As String
	Public Vägg1Material1, Vägg1Material2, Vägg1Material3, Vägg1Material4 As Integer
	Public Vägg2Material1, Vägg2Material2, Vägg2Material3, Vägg2Material4 As Integer
	Public Vägg3Material1, Vägg3Material2, Vägg3Material3, Vägg3Material4 As Integer
	Public Vägg4Material1, Vägg4Material2, Vägg4Material3, Vägg4Material4 As Integer
	Public GolvMaterial1, GolvMaterial2, GolvMaterial3, GolvMaterial4 As Integer
	Public TakMaterial1, TakMaterial2, TakMaterial3, TakMaterial4 As Integer

	''' <summary>
	''' True when the text holds no usable number other than zero: empty, not a number (such as
	''' "-" or ","), or zero (such as "0" and "0,").
	''' </summary>
	Public Function Ingenoll(ByVal koll As String) As Boolean
		Return Not IsNumeric(koll) OrElse CDbl(koll) = 0
	End Function
End Module
