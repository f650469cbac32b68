' Stand-in for the maker's library ChasmCommon, which cannot be had here.
' TypeSensorClass is only the type of the setting SensorSettings; none of its members is called.

Namespace ChasmCommon

    Public Class TypeSensorClass
    End Class

End Namespace
