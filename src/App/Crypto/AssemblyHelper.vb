Namespace App.Crypto
    ''' <summary>
    ''' The assembly setup that LicenseHelper's shared constructor calls first. It belongs to the
    ''' code's hiding of its own resources, which is not rebuilt here: it does nothing.
    ''' </summary>
    Friend Module AssemblyHelper
        Friend Sub Initialize()
        End Sub
    End Module
End Namespace
