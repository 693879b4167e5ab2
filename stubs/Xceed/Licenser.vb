' Stand-in for the licence holders of the commercial Xceed Grid, Editors and Validation libraries.
' A key can be set, but the stand-in holds no valid key: a licensed control refuses to be created.
Imports System.ComponentModel

Friend Module Licensing
    Friend Sub Refuse(product As String, holder As String, key As String, instance As Object)
        Dim name As String = instance.GetType().Name
        If String.IsNullOrEmpty(key) Then
            Throw New LicenseException(instance.GetType(), instance, $"No {product} licence key is set ({holder}.LicenseKey); {name} cannot be created without a valid licence.")
        End If
        Throw New LicenseException(instance.GetType(), instance, $"The {product} licence key '{key}' set in {holder}.LicenseKey is not valid; {name} cannot be created without a valid licence.")
    End Sub
End Module

Namespace Grid
    Public NotInheritable Class Licenser
        Public Shared Property LicenseKey As String
        Friend Shared Sub Check(instance As Object)
            Refuse("Xceed Grid", "Xceed.Grid.Licenser", LicenseKey, instance)
        End Sub
    End Class
End Namespace

Namespace Editors
    Public NotInheritable Class Licenser
        Public Shared Property LicenseKey As String
        Friend Shared Sub Check(instance As Object)
            Refuse("Xceed Editors", "Xceed.Editors.Licenser", LicenseKey, instance)
        End Sub
    End Class
End Namespace

Namespace Validation
    Public NotInheritable Class Licenser
        Public Shared Property LicenseKey As String
    End Class
End Namespace
