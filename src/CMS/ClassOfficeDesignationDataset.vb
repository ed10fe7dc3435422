' Holds a single office name as a string, with no logic.
Namespace CMS
Public Class ClassOfficeDesignationDataset
    Public Property OfficeName As String
End Class
End Namespace
