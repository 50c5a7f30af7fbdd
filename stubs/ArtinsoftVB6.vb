' Stand-in for the VB6 upgrade helpers (namespace Artinsoft.VB6) that the upgraded forms call.
' The helper library is served by no package registry; this file holds only the members the
' program calls, written from their callers.
Imports System.Globalization

Namespace Global.Artinsoft.VB6.Gui
    Public Class ActivateHelper
        ''' <summary>
        ''' The form last recorded active. Each form's Activated handler reads it to tell a real
        ''' switch between forms from a repeated activation, and then records itself.
        ''' </summary>
        Public Shared myActiveForm As System.Windows.Forms.Form
    End Class
End Namespace

Namespace Global.Artinsoft.VB6.Utils
    Public Class StringsHelper
        ''' <summary>
        ''' The expression as text.
        ''' </summary>
        Public Shared Function Format(ByVal expression As Object) As String
            Return Convert.ToString(expression, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>
        ''' Formats like VB6's Format: a number, or a String that is a number in the current
        ''' culture, is formatted with the style; any other String comes back unchanged.
        ''' </summary>
        Public Shared Function Format(ByVal expression As Object, ByVal style As String) As String
            If TypeOf expression Is String Then
                Dim number As Double
                If Not Double.TryParse(CStr(expression), NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture, number) Then
                    Return CStr(expression)
                End If
                expression = number
            End If
            Return Microsoft.VisualBasic.Strings.Format(expression, style)
        End Function

        ''' <summary>
        ''' The number in the current culture, or 0 where the text is empty or not a number.
        ''' </summary>
        Public Shared Function ToDoubleSafe(ByVal expression As Object) As Double
            Dim number As Double
            If Double.TryParse(Convert.ToString(expression, CultureInfo.CurrentCulture), NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture, number) Then
                Return number
            End If
            Return 0
        End Function
    End Class
End Namespace
