Namespace My

    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("142")>  _
        Public Property legendWidth() As Integer
            Get
                Return CType(Me("legendWidth"),Integer)
            End Get
            Set
                Me("legendWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property newsReader() As Integer
            Get
                Return CType(Me("newsReader"),Integer)
            End Get
            Set
                Me("newsReader") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MasterConnectionString() As String
            Get
                Return CType(Me("MasterConnectionString"),String)
            End Get
            Set
                Me("MasterConnectionString") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OfflineMode() As Boolean
            Get
                Return CType(Me("OfflineMode"),Boolean)
            End Get
            Set
                Me("OfflineMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Win8Mode() As Boolean
            Get
                Return CType(Me("Win8Mode"),Boolean)
            End Get
            Set
                Me("Win8Mode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property vectorRefShow() As Boolean
            Get
                Return CType(Me("vectorRefShow"),Boolean)
            End Get
            Set
                Me("vectorRefShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property smoothGraphs() As Boolean
            Get
                Return CType(Me("smoothGraphs"),Boolean)
            End Get
            Set
                Me("smoothGraphs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property textScaling() As Single
            Get
                Return CType(Me("textScaling"),Single)
            End Get
            Set
                Me("textScaling") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ignoreLowPFans() As Boolean
            Get
                Return CType(Me("ignoreLowPFans"),Boolean)
            End Get
            Set
                Me("ignoreLowPFans") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cloneExcludeSet() As Boolean
            Get
                Return CType(Me("cloneExcludeSet"),Boolean)
            End Get
            Set
                Me("cloneExcludeSet") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowLogUnits() As Boolean
            Get
                Return CType(Me("ShowLogUnits"),Boolean)
            End Get
            Set
                Me("ShowLogUnits") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowLogDates() As Boolean
            Get
                Return CType(Me("ShowLogDates"),Boolean)
            End Get
            Set
                Me("ShowLogDates") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowLogNames() As Boolean
            Get
                Return CType(Me("ShowLogNames"),Boolean)
            End Get
            Set
                Me("ShowLogNames") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property ShowLogMinSize() As Integer
            Get
                Return CType(Me("ShowLogMinSize"),Integer)
            End Get
            Set
                Me("ShowLogMinSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property ShowLogMaxSize() As Integer
            Get
                Return CType(Me("ShowLogMaxSize"),Integer)
            End Get
            Set
                Me("ShowLogMaxSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowLogComments() As Boolean
            Get
                Return CType(Me("ShowLogComments"),Boolean)
            End Get
            Set
                Me("ShowLogComments") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property editBoxHeight() As Integer
            Get
                Return CType(Me("editBoxHeight"),Integer)
            End Get
            Set
                Me("editBoxHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property editBoxWidth() As Integer
            Get
                Return CType(Me("editBoxWidth"),Integer)
            End Get
            Set
                Me("editBoxWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SensorSettings() As Global.ChasmCommon.TypeSensorClass
            Get
                Return CType(Me("SensorSettings"),Global.ChasmCommon.TypeSensorClass)
            End Get
            Set
                Me("SensorSettings") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property UseDescriptiveName() As Boolean
            Get
                Return CType(Me("UseDescriptiveName"),Boolean)
            End Get
            Set
                Me("UseDescriptiveName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ScaleBoxedText() As Single
            Get
                Return CType(Me("ScaleBoxedText"),Single)
            End Get
            Set
                Me("ScaleBoxedText") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property AntiAliasingQuality() As Integer
            Get
                Return CType(Me("AntiAliasingQuality"),Integer)
            End Get
            Set
                Me("AntiAliasingQuality") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VentsimLoading() As Boolean
            Get
                Return CType(Me("VentsimLoading"),Boolean)
            End Get
            Set
                Me("VentsimLoading") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property textBoxToFront() As Boolean
            Get
                Return CType(Me("textBoxToFront"),Boolean)
            End Get
            Set
                Me("textBoxToFront") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property FLOW() As Single
            Get
                Return CType(Me("FLOW"),Single)
            End Get
            Set
                Me("FLOW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.6")>  _
        Public Property FOM() As Single
            Get
                Return CType(Me("FOM"),Single)
            End Get
            Set
                Me("FOM") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property WATERIN() As Single
            Get
                Return CType(Me("WATERIN"),Single)
            End Get
            Set
                Me("WATERIN") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("15")>  _
        Public Property WATEROUT() As Single
            Get
                Return CType(Me("WATEROUT"),Single)
            End Get
            Set
                Me("WATEROUT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ScaleTextRelative() As Boolean
            Get
                Return CType(Me("ScaleTextRelative"),Boolean)
            End Get
            Set
                Me("ScaleTextRelative") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property animationSpeed() As Integer
            Get
                Return CType(Me("animationSpeed"),Integer)
            End Get
            Set
                Me("animationSpeed") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RecentColour() As Integer
            Get
                Return CType(Me("RecentColour"),Integer)
            End Get
            Set
                Me("RecentColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RecentText() As Integer
            Get
                Return CType(Me("RecentText"),Integer)
            End Get
            Set
                Me("RecentText") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RecentLinked() As Boolean
            Get
                Return CType(Me("RecentLinked"),Boolean)
            End Get
            Set
                Me("RecentLinked") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property TextBoxForeColor() As Integer
            Get
                Return CType(Me("TextBoxForeColor"),Integer)
            End Get
            Set
                Me("TextBoxForeColor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-16777088")>  _
        Public Property TextBoxBackColor() As Integer
            Get
                Return CType(Me("TextBoxBackColor"),Integer)
            End Get
            Set
                Me("TextBoxBackColor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ScaleMessages() As Single
            Get
                Return CType(Me("ScaleMessages"),Single)
            End Get
            Set
                Me("ScaleMessages") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property dynamicGraphicsUpdate() As Boolean
            Get
                Return CType(Me("dynamicGraphicsUpdate"),Boolean)
            End Get
            Set
                Me("dynamicGraphicsUpdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100, 100")>  _
        Public Property locationCloneOptions() As Global.System.Drawing.Point
            Get
                Return CType(Me("locationCloneOptions"),Global.System.Drawing.Point)
            End Get
            Set
                Me("locationCloneOptions") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property _IconResistanceText() As Boolean
            Get
                Return CType(Me("_IconResistanceText"),Boolean)
            End Get
            Set
                Me("_IconResistanceText") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property _IconHeatText() As Boolean
            Get
                Return CType(Me("_IconHeatText"),Boolean)
            End Get
            Set
                Me("_IconHeatText") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property _IconFanText() As Boolean
            Get
                Return CType(Me("_IconFanText"),Boolean)
            End Get
            Set
                Me("_IconFanText") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property _TextTransparent() As Boolean
            Get
                Return CType(Me("_TextTransparent"),Boolean)
            End Get
            Set
                Me("_TextTransparent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("760, 428")>  _
        Public Property LicenseBoxSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("LicenseBoxSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("LicenseBoxSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property sizeEditFull() As Global.System.Drawing.Size
            Get
                Return CType(Me("sizeEditFull"),Global.System.Drawing.Size)
            End Get
            Set
                Me("sizeEditFull") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property zoomSteps() As Single
            Get
                Return CType(Me("zoomSteps"),Single)
            End Get
            Set
                Me("zoomSteps") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property MinZoomDistance() As Single
            Get
                Return CType(Me("MinZoomDistance"),Single)
            End Get
            Set
                Me("MinZoomDistance") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property jacobian() As Integer
            Get
                Return CType(Me("jacobian"),Integer)
            End Get
            Set
                Me("jacobian") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property refOffset() As Single
            Get
                Return CType(Me("refOffset"),Single)
            End Get
            Set
                Me("refOffset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property videoQuality() As Integer
            Get
                Return CType(Me("videoQuality"),Integer)
            End Get
            Set
                Me("videoQuality") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property videoFPS() As Single
            Get
                Return CType(Me("videoFPS"),Single)
            End Get
            Set
                Me("videoFPS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property videoHotSpot() As Boolean
            Get
                Return CType(Me("videoHotSpot"),Boolean)
            End Get
            Set
                Me("videoHotSpot") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property videoStopMotionSpeed() As Integer
            Get
                Return CType(Me("videoStopMotionSpeed"),Integer)
            End Get
            Set
                Me("videoStopMotionSpeed") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ActiveWindowOnly() As Boolean
            Get
                Return CType(Me("ActiveWindowOnly"),Boolean)
            End Get
            Set
                Me("ActiveWindowOnly") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property VideoSize() As Integer
            Get
                Return CType(Me("VideoSize"),Integer)
            End Get
            Set
                Me("VideoSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property VideoFormat() As Integer
            Get
                Return CType(Me("VideoFormat"),Integer)
            End Get
            Set
                Me("VideoFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BorrowDate() As Date
            Get
                Return CType(Me("BorrowDate"),Date)
            End Get
            Set
                Me("BorrowDate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property videoLaunch() As Boolean
            Get
                Return CType(Me("videoLaunch"),Boolean)
            End Get
            Set
                Me("videoLaunch") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property videoFolderOpen() As Boolean
            Get
                Return CType(Me("videoFolderOpen"),Boolean)
            End Get
            Set
                Me("videoFolderOpen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property videoFolderStore() As String
            Get
                Return CType(Me("videoFolderStore"),String)
            End Get
            Set
                Me("videoFolderStore") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property ScreenCaptures() As Integer
            Get
                Return CType(Me("ScreenCaptures"),Integer)
            End Get
            Set
                Me("ScreenCaptures") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MultiFluxEngine() As String
            Get
                Return CType(Me("MultiFluxEngine"),String)
            End Get
            Set
                Me("MultiFluxEngine") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property Tesselation() As Integer
            Get
                Return CType(Me("Tesselation"),Integer)
            End Get
            Set
                Me("Tesselation") = value
            End Set
        End Property
    End Class
End Namespace
