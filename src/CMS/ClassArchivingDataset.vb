' Declares an empty class in the CMS namespace with no members or behaviour.
Namespace CMS
Public Class ClassArchivingDataset

End Class
End Namespace
