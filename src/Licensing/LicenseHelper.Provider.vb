' Acts as a component licence provider that never grants a licence. The shared constructor calls
' App.Crypto.AssemblyHelper.Initialize first, then sets every shared field to an empty or false
' default. GetLicense reads none of those fields and only checks allowExceptions.
Imports System.ComponentModel

Namespace Licensing
Partial Friend Class LicenseHelper
    Inherits LicenseProvider

    Shared Sub New()
        ' This call runs before any field assignment, once per application domain, before the
        ' class is first used.
        App.Crypto.AssemblyHelper.Initialize()
        SharedSlotA = New Object()
        SharedSlotB = New Object()
        CachedSlotC = New SortedList()
        CachedSlotE = New SortedList()
        FlagF = False
        FlagG = False
        SharedSlotH = New Byte() {}
        ' 32-byte key (placeholder)
        SharedSlotO = New Byte(31) {}
        ' 16-byte initialization vector (placeholder)
        SharedSlotP = New Byte(15) {}
        SharedSlotQ = ""
        CachedSlotR = Nothing
        SharedSlotS = ""
        SharedSlotT = ""
        CachedSlotU = ""
        FlagV = False
        CachedSlotW = ""
        FlagX = False
        CachedSlotY = ""
        FlagZ = False
        CachedSlotEa = ""
        FlagEb = False
        CachedSlotEc = ""
        FlagEd = False
        CachedSlotEe = ""
        FlagEf = False
        CachedSlotEg = ""
        FlagEh = False
    End Sub

    ' No key exists (the key and IV slots are placeholders), so no licence is granted.
    Public Overrides Function GetLicense(ByVal context As LicenseContext, ByVal type As Type, ByVal instance As Object, ByVal allowExceptions As Boolean) As License
        ' A true allowExceptions makes the refusal a LicenseException naming the requested type; a
        ' false one returns Nothing, which callers treat as no valid licence.
        If allowExceptions Then
            Throw New LicenseException(type)
        End If
        Return Nothing
    End Function

End Class
End Namespace
