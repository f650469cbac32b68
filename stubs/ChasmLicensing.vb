' Stand-in for the maker's licensing library ChasmLicensing, which cannot be had here.
' It always refuses: no module licence is ever granted.

Namespace ChasmLicensing

    Public Enum ModCodes
        HVAC
    End Enum

    Public Module Licensing

        Public Function HasModuleLicense(ByVal code As ModCodes) As Boolean
            Return False
        End Function

    End Module

End Namespace
