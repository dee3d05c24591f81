''' <summary>
''' Adds an ordinal, case-insensitive substring test that can be called as a method on any string.
''' </summary>
Module StringExtensions
    <Runtime.CompilerServices.Extension()> _
    Public Function ContainsIgnoreCase(ByVal source As String, ByVal value As String) As Boolean
        Return source.IndexOf(value, StringComparison.OrdinalIgnoreCase) >= 0
    End Function
End Module
