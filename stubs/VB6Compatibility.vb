' Stand-in for the VB6 compatibility library's ItemData support
' (Microsoft.VisualBasic.Compatibility.VB6), which is not to be had here. Only the two members
' the program calls, written from their callers.
Imports System.Collections.Generic
Imports System.Runtime.CompilerServices

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Public Module Support
        ' The data is kept per list and per item, not per index, so that it moves along with its
        ' item when a Sorted list inserts a later item before it.
        Private ReadOnly itemData As New ConditionalWeakTable(Of System.Windows.Forms.ComboBox, Dictionary(Of Object, Integer))

        Public Sub SetItemData(ByVal control As System.Windows.Forms.ComboBox, ByVal index As Integer, ByVal data As Integer)
            itemData.GetOrCreateValue(control)(control.Items(index)) = data
        End Sub

        Public Function GetItemData(ByVal control As System.Windows.Forms.ComboBox, ByVal index As Integer) As Integer
            Dim data As Integer
            itemData.GetOrCreateValue(control).TryGetValue(control.Items(index), data)
            Return data
        End Function
    End Module
End Namespace
