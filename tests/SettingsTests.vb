Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms.DataVisualization.Charting

Public Class SettingsTests

    <Fact>
    Public Sub EveryDeclaredSettingReadsAndTypedDefaultsComeBack()
        Dim settings = Global.VVentsimConnect.My.MySettings.Default
        ' DeclaredOnly keeps inherited ApplicationSettingsBase members out of the list, so 211
        ' counts only the settings declared on MySettings. Adding or removing one changes this
        ' count.
        Dim declared = GetType(Global.VVentsimConnect.My.MySettings).GetProperties(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
        Assert.Equal(211, declared.Length)
        ' Reading every property makes each setting produce its typed value, so any setting whose
        ' value cannot be produced throws here.
        For Each setting In declared
            setting.GetValue(settings)
        Next

        Assert.Equal(Color.LightGray, settings.ChartingLowerColour)
        Assert.Equal(New Size(800, 600), settings.WindowsSize)
        Assert.Equal(AnchorStyles.Top, settings.ToolDataAnchor)
        Assert.Equal(ChartColorPalette.BrightPastel, settings.ChartingColourPallet)
        Assert.Equal(30000, settings.MaxAirwayNo)
        Assert.Equal(New Point(3, 0), settings.ToolViewLocation)
        Assert.Equal(142, settings.legendWidth)
        Assert.Equal("", settings.Recent1)
    End Sub

    <Fact>
    Public Sub ASetValueReadsBack()
        Dim settings = Global.VVentsimConnect.My.MySettings.Default
        ' Default is one shared instance, so the value is put back to 142, the default checked in
        ' the other test.
        settings.legendWidth = 200
        Assert.Equal(200, settings.legendWidth)
        settings.legendWidth = 142
    End Sub
End Class
