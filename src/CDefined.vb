''' <summary>
''' Offers the export targets both as an enum and as same-order display names.
''' </summary>
Public Class CDefined
    Public Enum EExportType
        Excel
        Word
    End Enum

    Public Shared Function GetExportTypeEnum() As ArrayList
        Dim a As New ArrayList
        a.Add("Excel")
        a.Add("Word")
        Return a
    End Function
End Class
