' Stand-in for the WMI moniker of VB's GetObject: Mono cannot bind monikers, so a call written
' GetObject("WinMgmts:Class='Key'") binds here (this module sits in the global namespace, which VB
' searches before its imports) and is answered by the System.Management stand-in. Any other call
' goes on to Microsoft.VisualBasic's GetObject.
Imports System.Text.RegularExpressions

Namespace Global
    Public Module WinMgmtsMoniker

        Public Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
            Dim m As Match = Regex.Match(If(PathName, String.Empty), "^winmgmts:(?:[^:]*:)?(\w+)(?:\.(\w+))?='([^']*)'$", RegexOptions.IgnoreCase)
            If Not String.IsNullOrEmpty([Class]) OrElse Not m.Success Then Return Interaction.GetObject(PathName, [Class])
            Dim key As String = If(m.Groups(2).Success, m.Groups(2).Value, "DeviceID"), value As String = m.Groups(3).Value
            Dim all As List(Of System.Management.ManagementObject) = System.Management.Win32Classes.Instances(m.Groups(1).Value)
            Dim found = all.FirstOrDefault(Function(o) String.Equals(CStr(o(key)), value, StringComparison.OrdinalIgnoreCase))
            ' A key that names no instance, such as the first two characters of a Linux path, means
            ' the disk holding it: the one whose DeviceID (mount point) is its longest prefix.
            If found Is Nothing Then found = all.Where(Function(o) value.StartsWith(CStr(o(key)))).OrderByDescending(Function(o) CStr(o(key)).Length).FirstOrDefault()
            If found Is Nothing Then Throw New Exception("Cannot create ActiveX component.")
            Return found
        End Function
    End Module
End Namespace
