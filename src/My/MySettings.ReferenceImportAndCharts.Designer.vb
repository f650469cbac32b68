Option Strict On
Option Explicit On


Namespace My
    
    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ToolViewVisible() As Boolean
            Get
                Return CType(Me("ToolViewVisible"),Boolean)
            End Get
            Set
                Me("ToolViewVisible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3, 0")>  _
        Public Property ToolViewLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("ToolViewLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("ToolViewLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Top")>  _
        Public Property ToolDataAnchor() As Global.System.Windows.Forms.AnchorStyles
            Get
                Return CType(Me("ToolDataAnchor"),Global.System.Windows.Forms.AnchorStyles)
            End Get
            Set
                Me("ToolDataAnchor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Left")>  _
        Public Property ToolViewAnchor() As Global.System.Windows.Forms.AnchorStyles
            Get
                Return CType(Me("ToolViewAnchor"),Global.System.Windows.Forms.AnchorStyles)
            End Get
            Set
                Me("ToolViewAnchor") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public ReadOnly Property ProductCode() As Integer
            Get
                Return CType(Me("ProductCode"),Integer)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property optionDynaDUST() As Boolean
            Get
                Return CType(Me("optionDynaDUST"),Boolean)
            End Get
            Set
                Me("optionDynaDUST") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ReferenceImport_ImportLineStrings() As Boolean
            Get
                Return CType(Me("ReferenceImport_ImportLineStrings"),Boolean)
            End Get
            Set
                Me("ReferenceImport_ImportLineStrings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ReferenceImport_KeepExistingAirways() As Boolean
            Get
                Return CType(Me("ReferenceImport_KeepExistingAirways"),Boolean)
            End Get
            Set
                Me("ReferenceImport_KeepExistingAirways") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ReferenceImport_ImportTextStrings() As Boolean
            Get
                Return CType(Me("ReferenceImport_ImportTextStrings"),Boolean)
            End Get
            Set
                Me("ReferenceImport_ImportTextStrings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_ConvertToAirwaySolids() As Boolean
            Get
                Return CType(Me("ReferenceImport_ConvertToAirwaySolids"),Boolean)
            End Get
            Set
                Me("ReferenceImport_ConvertToAirwaySolids") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ReferenceImport_ImportSurfaces() As Boolean
            Get
                Return CType(Me("ReferenceImport_ImportSurfaces"),Boolean)
            End Get
            Set
                Me("ReferenceImport_ImportSurfaces") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ReferenceImport_KeepExistingReferences() As Boolean
            Get
                Return CType(Me("ReferenceImport_KeepExistingReferences"),Boolean)
            End Get
            Set
                Me("ReferenceImport_KeepExistingReferences") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_WireframedOnly() As Boolean
            Get
                Return CType(Me("ReferenceImport_WireframedOnly"),Boolean)
            End Get
            Set
                Me("ReferenceImport_WireframedOnly") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_ImportHatching() As Boolean
            Get
                Return CType(Me("ReferenceImport_ImportHatching"),Boolean)
            End Get
            Set
                Me("ReferenceImport_ImportHatching") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-256")>  _
        Public Property ReferenceImport_Color() As Integer
            Get
                Return CType(Me("ReferenceImport_Color"),Integer)
            End Get
            Set
                Me("ReferenceImport_Color") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("255")>  _
        Public Property ReferenceImport_Transparency() As Integer
            Get
                Return CType(Me("ReferenceImport_Transparency"),Integer)
            End Get
            Set
                Me("ReferenceImport_Transparency") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ReferenceImport_UseReferenceColors() As Boolean
            Get
                Return CType(Me("ReferenceImport_UseReferenceColors"),Boolean)
            End Get
            Set
                Me("ReferenceImport_UseReferenceColors") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ReferenceImport_ImportAllLayers() As Boolean
            Get
                Return CType(Me("ReferenceImport_ImportAllLayers"),Boolean)
            End Get
            Set
                Me("ReferenceImport_ImportAllLayers") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_SplitLayerByNames() As Boolean
            Get
                Return CType(Me("ReferenceImport_SplitLayerByNames"),Boolean)
            End Get
            Set
                Me("ReferenceImport_SplitLayerByNames") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReferenceImport_SplitLayerByColors() As Boolean
            Get
                Return CType(Me("ReferenceImport_SplitLayerByColors"),Boolean)
            End Get
            Set
                Me("ReferenceImport_SplitLayerByColors") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReferenceImport_FilterSplines() As Single
            Get
                Return CType(Me("ReferenceImport_FilterSplines"),Single)
            End Get
            Set
                Me("ReferenceImport_FilterSplines") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property ReferenceImport_CurveSegments() As Integer
            Get
                Return CType(Me("ReferenceImport_CurveSegments"),Integer)
            End Get
            Set
                Me("ReferenceImport_CurveSegments") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property ReferenceImport_TriangleTesselation() As Integer
            Get
                Return CType(Me("ReferenceImport_TriangleTesselation"),Integer)
            End Get
            Set
                Me("ReferenceImport_TriangleTesselation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1, -1")>  _
        Public Property dynamicFormLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("dynamicFormLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("dynamicFormLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property sensorSheetSettings() As String
            Get
                Return CType(Me("sensorSheetSettings"),String)
            End Get
            Set
                Me("sensorSheetSettings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property ChartUpperBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("ChartUpperBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ChartUpperBackColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property ChartLowerBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("ChartLowerBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ChartLowerBackColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property ChartFontColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("ChartFontColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ChartFontColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property ChartLineWidth() As Integer
            Get
                Return CType(Me("ChartLineWidth"),Integer)
            End Get
            Set
                Me("ChartLineWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property ChartPointWidth() As Integer
            Get
                Return CType(Me("ChartPointWidth"),Integer)
            End Get
            Set
                Me("ChartPointWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ChartShowPoints() As Boolean
            Get
                Return CType(Me("ChartShowPoints"),Boolean)
            End Get
            Set
                Me("ChartShowPoints") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property ChartColumnWidth() As Integer
            Get
                Return CType(Me("ChartColumnWidth"),Integer)
            End Get
            Set
                Me("ChartColumnWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Line")>  _
        Public Property ChartTypeVentLog() As Global.System.Windows.Forms.DataVisualization.Charting.SeriesChartType
            Get
                Return CType(Me("ChartTypeVentLog"),Global.System.Windows.Forms.DataVisualization.Charting.SeriesChartType)
            End Get
            Set
                Me("ChartTypeVentLog") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property PressureUpperBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("PressureUpperBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PressureUpperBackColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LightGray")>  _
        Public Property PressureLowerBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("PressureLowerBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PressureLowerBackColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property EfficiencyUpperBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("EfficiencyUpperBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("EfficiencyUpperBackColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LightGray")>  _
        Public Property EfficiencyLowerBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("EfficiencyLowerBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("EfficiencyLowerBackColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property PowerUpperBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("PowerUpperBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PowerUpperBackColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LightGray")>  _
        Public Property PowerLowerBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("PowerLowerBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("PowerLowerBackColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Area")>  _
        Public Property MonitorChartDefaultType() As String
            Get
                Return CType(Me("MonitorChartDefaultType"),String)
            End Get
            Set
                Me("MonitorChartDefaultType") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property WaterwayFixFlowRates() As Boolean
            Get
                Return CType(Me("WaterwayFixFlowRates"),Boolean)
            End Get
            Set
                Me("WaterwayFixFlowRates") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.003")>  _
        Public Property DuctThickness() As Single
            Get
                Return CType(Me("DuctThickness"),Single)
            End Get
            Set
                Me("DuctThickness") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.19")>  _
        Public Property DuctThermalConductivity() As Single
            Get
                Return CType(Me("DuctThermalConductivity"),Single)
            End Get
            Set
                Me("DuctThermalConductivity") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WaterwayXOffset() As Single
            Get
                Return CType(Me("WaterwayXOffset"),Single)
            End Get
            Set
                Me("WaterwayXOffset") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-5")>  _
        Public Property WaterwayZOffset() As Single
            Get
                Return CType(Me("WaterwayZOffset"),Single)
            End Get
            Set
                Me("WaterwayZOffset") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("36")>  _
        Public Property WaterwayTemperatureIn() As Single
            Get
                Return CType(Me("WaterwayTemperatureIn"),Single)
            End Get
            Set
                Me("WaterwayTemperatureIn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("34")>  _
        Public Property WaterwayTemperatureOut() As Single
            Get
                Return CType(Me("WaterwayTemperatureOut"),Single)
            End Get
            Set
                Me("WaterwayTemperatureOut") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WaterwayTemperatureMethod() As Integer
            Get
                Return CType(Me("WaterwayTemperatureMethod"),Integer)
            End Get
            Set
                Me("WaterwayTemperatureMethod") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.06")>  _
        Public Property WaterwayFlowVolume() As Single
            Get
                Return CType(Me("WaterwayFlowVolume"),Single)
            End Get
            Set
                Me("WaterwayFlowVolume") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.25")>  _
        Public Property WaterwayDepth() As Single
            Get
                Return CType(Me("WaterwayDepth"),Single)
            End Get
            Set
                Me("WaterwayDepth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.5")>  _
        Public Property WaterwayWidth() As Single
            Get
                Return CType(Me("WaterwayWidth"),Single)
            End Get
            Set
                Me("WaterwayWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property StabilityTrials() As Integer
            Get
                Return CType(Me("StabilityTrials"),Integer)
            End Get
            Set
                Me("StabilityTrials") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("33")>  _
        Public Property StabilityMaximumPerturbation() As Double
            Get
                Return CType(Me("StabilityMaximumPerturbation"),Double)
            End Get
            Set
                Me("StabilityMaximumPerturbation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("240, 240, 240")>  _
        Public Property EscapeRouteChartLabelBackColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("EscapeRouteChartLabelBackColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("EscapeRouteChartLabelBackColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property EscapeRouteChartLabelFontColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("EscapeRouteChartLabelFontColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("EscapeRouteChartLabelFontColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Gray")>  _
        Public Property EscapeRouteChartLabelBorderColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("EscapeRouteChartLabelBorderColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("EscapeRouteChartLabelBorderColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property CalibrationOptimizingFor() As Integer
            Get
                Return CType(Me("CalibrationOptimizingFor"),Integer)
            End Get
            Set
                Me("CalibrationOptimizingFor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("BrightPastel")>  _
        Public Property ChartingColourPallet() As Global.System.Windows.Forms.DataVisualization.Charting.ChartColorPalette
            Get
                Return CType(Me("ChartingColourPallet"),Global.System.Windows.Forms.DataVisualization.Charting.ChartColorPalette)
            End Get
            Set
                Me("ChartingColourPallet") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property ChartingUpperColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("ChartingUpperColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ChartingUpperColour") = value
            End Set
        End Property
    End Class
End Namespace
