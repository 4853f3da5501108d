' Stand-in for Microsoft.VisualBasic.Compatibility (VB6 compatibility library), which Mono lacks:
' only the item-data helpers that the program calls. Each ComboBox or ListBox keeps a number per
' item index, as VB6's ItemData did.
Imports System.Runtime.CompilerServices

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        Private ReadOnly ItemData As New ConditionalWeakTable(Of Control, Dictionary(Of Integer, Integer))

        Public Function GetItemData(ByVal list As Control, ByVal index As Integer) As Integer
            Dim data As Dictionary(Of Integer, Integer) = Nothing
            Dim value As Integer
            If ItemData.TryGetValue(list, data) AndAlso data.TryGetValue(index, value) Then Return value
            Return 0
        End Function

        Public Sub SetItemData(ByVal list As Control, ByVal index As Integer, ByVal value As Integer)
            ItemData.GetOrCreateValue(list)(index) = value
        End Sub

        Public Function GetItemString(ByVal list As Control, ByVal index As Integer) As String
            If TypeOf list Is ComboBox Then Return DirectCast(list, ComboBox).GetItemText(DirectCast(list, ComboBox).Items(index))
            Return DirectCast(list, ListBox).GetItemText(DirectCast(list, ListBox).Items(index))
        End Function

    End Module

End Namespace
