Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DefaultDirectory() As String
            Get
                Return CType(Me("DefaultDirectory"),String)
            End Get
            Set
                Me("DefaultDirectory") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastAutoConnect() As Boolean
            Get
                Return CType(Me("LastAutoConnect"),Boolean)
            End Get
            Set
                Me("LastAutoConnect") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property LastBackgroundMode() As Boolean
            Get
                Return CType(Me("LastBackgroundMode"),Boolean)
            End Get
            Set
                Me("LastBackgroundMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastCabinetModel() As Byte
            Get
                Return CType(Me("LastCabinetModel"),Byte)
            End Get
            Set
                Me("LastCabinetModel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property LastCmuEnable() As Boolean
            Get
                Return CType(Me("LastCmuEnable"),Boolean)
            End Get
            Set
                Me("LastCmuEnable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastCmuLFEnable() As Boolean
            Get
                Return CType(Me("LastCmuLFEnable"),Boolean)
            End Get
            Set
                Me("LastCmuLFEnable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastCmuLFSiu1() As Integer
            Get
                Return CType(Me("LastCmuLFSiu1"),Integer)
            End Get
            Set
                Me("LastCmuLFSiu1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("45")>  _
        Public Property LastCmuLFIo1() As Integer
            Get
                Return CType(Me("LastCmuLFIo1"),Integer)
            End Get
            Set
                Me("LastCmuLFIo1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastCmuLFPolarity() As Boolean
            Get
                Return CType(Me("LastCmuLFPolarity"),Boolean)
            End Get
            Set
                Me("LastCmuLFPolarity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastCmuLFSiu2() As Integer
            Get
                Return CType(Me("LastCmuLFSiu2"),Integer)
            End Get
            Set
                Me("LastCmuLFSiu2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("27")>  _
        Public Property LastCmuLFIo2() As Integer
            Get
                Return CType(Me("LastCmuLFIo2"),Integer)
            End Get
            Set
                Me("LastCmuLFIo2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastCmuStEnable() As Boolean
            Get
                Return CType(Me("LastCmuStEnable"),Boolean)
            End Get
            Set
                Me("LastCmuStEnable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastCmuStSiu1() As Integer
            Get
                Return CType(Me("LastCmuStSiu1"),Integer)
            End Get
            Set
                Me("LastCmuStSiu1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("45")>  _
        Public Property LastCmuStIo1() As Integer
            Get
                Return CType(Me("LastCmuStIo1"),Integer)
            End Get
            Set
                Me("LastCmuStIo1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastCmuStPolarity() As Boolean
            Get
                Return CType(Me("LastCmuStPolarity"),Boolean)
            End Get
            Set
                Me("LastCmuStPolarity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastCmuStSiu2() As Integer
            Get
                Return CType(Me("LastCmuStSiu2"),Integer)
            End Get
            Set
                Me("LastCmuStSiu2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("27")>  _
        Public Property LastCmuStIo2() As Integer
            Get
                Return CType(Me("LastCmuStIo2"),Integer)
            End Get
            Set
                Me("LastCmuStIo2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastCmuResetEnable() As Boolean
            Get
                Return CType(Me("LastCmuResetEnable"),Boolean)
            End Get
            Set
                Me("LastCmuResetEnable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastCmuResetSiu() As Integer
            Get
                Return CType(Me("LastCmuResetSiu"),Integer)
            End Get
            Set
                Me("LastCmuResetSiu") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("46")>  _
        Public Property LastCmuResetIo() As Integer
            Get
                Return CType(Me("LastCmuResetIo"),Integer)
            End Get
            Set
                Me("LastCmuResetIo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property LastCommMode() As Integer
            Get
                Return CType(Me("LastCommMode"),Integer)
            End Get
            Set
                Me("LastCommMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastControlsTop() As Integer
            Get
                Return CType(Me("LastControlsTop"),Integer)
            End Get
            Set
                Me("LastControlsTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastControlsLeft() As Integer
            Get
                Return CType(Me("LastControlsLeft"),Integer)
            End Get
            Set
                Me("LastControlsLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property LastCuTimeOffset() As Integer
            Get
                Return CType(Me("LastCuTimeOffset"),Integer)
            End Get
            Set
                Me("LastCuTimeOffset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("757")>  _
        Public Property LastDetBiu9Top() As Integer
            Get
                Return CType(Me("LastDetBiu9Top"),Integer)
            End Get
            Set
                Me("LastDetBiu9Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("832")>  _
        Public Property LastDetBiu9Left() As Integer
            Get
                Return CType(Me("LastDetBiu9Left"),Integer)
            End Get
            Set
                Me("LastDetBiu9Left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1040")>  _
        Public Property LastDetBiu10Top() As Integer
            Get
                Return CType(Me("LastDetBiu10Top"),Integer)
            End Get
            Set
                Me("LastDetBiu10Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("568")>  _
        Public Property LastDetBiu10Left() As Integer
            Get
                Return CType(Me("LastDetBiu10Left"),Integer)
            End Get
            Set
                Me("LastDetBiu10Left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1019")>  _
        Public Property LastDetBiu11Top() As Integer
            Get
                Return CType(Me("LastDetBiu11Top"),Integer)
            End Get
            Set
                Me("LastDetBiu11Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("397")>  _
        Public Property LastDetBiu11Left() As Integer
            Get
                Return CType(Me("LastDetBiu11Left"),Integer)
            End Get
            Set
                Me("LastDetBiu11Left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1037")>  _
        Public Property LastDetBiu12Top() As Integer
            Get
                Return CType(Me("LastDetBiu12Top"),Integer)
            End Get
            Set
                Me("LastDetBiu12Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("39")>  _
        Public Property LastDetBiu12Left() As Integer
            Get
                Return CType(Me("LastDetBiu12Left"),Integer)
            End Get
            Set
                Me("LastDetBiu12Left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastFrmCMUTop() As Integer
            Get
                Return CType(Me("LastFrmCMUTop"),Integer)
            End Get
            Set
                Me("LastFrmCMUTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastFrmCMULeft() As Integer
            Get
                Return CType(Me("LastFrmCMULeft"),Integer)
            End Get
            Set
                Me("LastFrmCMULeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastFrmMainPositionLeft() As Integer
            Get
                Return CType(Me("LastFrmMainPositionLeft"),Integer)
            End Get
            Set
                Me("LastFrmMainPositionLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastFrmMainPositionTop() As Integer
            Get
                Return CType(Me("LastFrmMainPositionTop"),Integer)
            End Get
            Set
                Me("LastFrmMainPositionTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastFrmMainSizeWidth() As Integer
            Get
                Return CType(Me("LastFrmMainSizeWidth"),Integer)
            End Get
            Set
                Me("LastFrmMainSizeWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastFrmMainSizeHeight() As Integer
            Get
                Return CType(Me("LastFrmMainSizeHeight"),Integer)
            End Get
            Set
                Me("LastFrmMainSizeHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-1")>  _
        Public Property LastRecent1ToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent1ToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent1ToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-2")>  _
        Public Property LastRecent2ToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent2ToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent2ToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-3")>  _
        Public Property LastRecent3ToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent3ToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent3ToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-4")>  _
        Public Property LastRecent4ToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent4ToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent4ToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-5")>  _
        Public Property LastRecent5ToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent5ToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent5ToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-1")>  _
        Public Property LastRecent1DKToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent1DKToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent1DKToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-2")>  _
        Public Property LastRecent2DKToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent2DKToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent2DKToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-3")>  _
        Public Property LastRecent3DKToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent3DKToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent3DKToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-4")>  _
        Public Property LastRecent4DKToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent4DKToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent4DKToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-5")>  _
        Public Property LastRecent5DKToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent5DKToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent5DKToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-1")>  _
        Public Property LastRecent1MapToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent1MapToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent1MapToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-2")>  _
        Public Property LastRecent2MapToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent2MapToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent2MapToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-3")>  _
        Public Property LastRecent3MapToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent3MapToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent3MapToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-4")>  _
        Public Property LastRecent4MapToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent4MapToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent4MapToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Recent-5")>  _
        Public Property LastRecent5MapToolStripMenuItem() As String
            Get
                Return CType(Me("LastRecent5MapToolStripMenuItem"),String)
            End Get
            Set
                Me("LastRecent5MapToolStripMenuItem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property LastSerialLogLength() As Integer
            Get
                Return CType(Me("LastSerialLogLength"),Integer)
            End Get
            Set
                Me("LastSerialLogLength") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property LastSIU1Enable() As Boolean
            Get
                Return CType(Me("LastSIU1Enable"),Boolean)
            End Get
            Set
                Me("LastSIU1Enable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastSIU1Top() As Integer
            Get
                Return CType(Me("LastSIU1Top"),Integer)
            End Get
            Set
                Me("LastSIU1Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastSIU1Left() As Integer
            Get
                Return CType(Me("LastSIU1Left"),Integer)
            End Get
            Set
                Me("LastSIU1Left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastSiu1View() As Boolean
            Get
                Return CType(Me("LastSiu1View"),Boolean)
            End Get
            Set
                Me("LastSiu1View") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property LastSIU2Enable() As Boolean
            Get
                Return CType(Me("LastSIU2Enable"),Boolean)
            End Get
            Set
                Me("LastSIU2Enable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastSIU2Top() As Integer
            Get
                Return CType(Me("LastSIU2Top"),Integer)
            End Get
            Set
                Me("LastSIU2Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastSIU2Left() As Integer
            Get
                Return CType(Me("LastSIU2Left"),Integer)
            End Get
            Set
                Me("LastSIU2Left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastSiu2View() As Boolean
            Get
                Return CType(Me("LastSiu2View"),Boolean)
            End Get
            Set
                Me("LastSiu2View") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property LastSIU3Enable() As Boolean
            Get
                Return CType(Me("LastSIU3Enable"),Boolean)
            End Get
            Set
                Me("LastSIU3Enable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastSIU3Top() As Integer
            Get
                Return CType(Me("LastSIU3Top"),Integer)
            End Get
            Set
                Me("LastSIU3Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastSIU3Left() As Integer
            Get
                Return CType(Me("LastSIU3Left"),Integer)
            End Get
            Set
                Me("LastSIU3Left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastSiu3View() As Boolean
            Get
                Return CType(Me("LastSiu3View"),Boolean)
            End Get
            Set
                Me("LastSiu3View") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property LastSIU4Enable() As Boolean
            Get
                Return CType(Me("LastSIU4Enable"),Boolean)
            End Get
            Set
                Me("LastSIU4Enable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastSIU4Top() As Integer
            Get
                Return CType(Me("LastSIU4Top"),Integer)
            End Get
            Set
                Me("LastSIU4Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastSIU4Left() As Integer
            Get
                Return CType(Me("LastSIU4Left"),Integer)
            End Get
            Set
                Me("LastSIU4Left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastSiu4View() As Boolean
            Get
                Return CType(Me("LastSiu4View"),Boolean)
            End Get
            Set
                Me("LastSiu4View") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property LastSIU5Enable() As Boolean
            Get
                Return CType(Me("LastSIU5Enable"),Boolean)
            End Get
            Set
                Me("LastSIU5Enable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastSIU5Top() As Integer
            Get
                Return CType(Me("LastSIU5Top"),Integer)
            End Get
            Set
                Me("LastSIU5Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastSIU5Left() As Integer
            Get
                Return CType(Me("LastSIU5Left"),Integer)
            End Get
            Set
                Me("LastSIU5Left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastSiu5View() As Boolean
            Get
                Return CType(Me("LastSiu5View"),Boolean)
            End Get
            Set
                Me("LastSiu5View") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property LastSIU1OutEnable() As Boolean
            Get
                Return CType(Me("LastSIU1OutEnable"),Boolean)
            End Get
            Set
                Me("LastSIU1OutEnable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastSIU1OutTop() As Integer
            Get
                Return CType(Me("LastSIU1OutTop"),Integer)
            End Get
            Set
                Me("LastSIU1OutTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastSIU1OutLeft() As Integer
            Get
                Return CType(Me("LastSIU1OutLeft"),Integer)
            End Get
            Set
                Me("LastSIU1OutLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastSiu1MiscView() As Boolean
            Get
                Return CType(Me("LastSiu1MiscView"),Boolean)
            End Get
            Set
                Me("LastSiu1MiscView") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property LastSIU2OutEnable() As Boolean
            Get
                Return CType(Me("LastSIU2OutEnable"),Boolean)
            End Get
            Set
                Me("LastSIU2OutEnable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastSIU2OutTop() As Integer
            Get
                Return CType(Me("LastSIU2OutTop"),Integer)
            End Get
            Set
                Me("LastSIU2OutTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property LastSIU2OutLeft() As Integer
            Get
                Return CType(Me("LastSIU2OutLeft"),Integer)
            End Get
            Set
                Me("LastSIU2OutLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastSiu2MiscView() As Boolean
            Get
                Return CType(Me("LastSiu2MiscView"),Boolean)
            End Get
            Set
                Me("LastSiu2MiscView") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("783")>  _
        Public Property LastSIU3OutTop() As Integer
            Get
                Return CType(Me("LastSIU3OutTop"),Integer)
            End Get
            Set
                Me("LastSIU3OutTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("813")>  _
        Public Property LastSIU3OutLeft() As Integer
            Get
                Return CType(Me("LastSIU3OutLeft"),Integer)
            End Get
            Set
                Me("LastSIU3OutLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastSIUDirectPortName() As String
            Get
                Return CType(Me("LastSIUDirectPortName"),String)
            End Get
            Set
                Me("LastSIUDirectPortName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("521")>  _
        Public Property LastTfBiu1Top() As Integer
            Get
                Return CType(Me("LastTfBiu1Top"),Integer)
            End Get
            Set
                Me("LastTfBiu1Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("735")>  _
        Public Property LastTfBiu1left() As Integer
            Get
                Return CType(Me("LastTfBiu1left"),Integer)
            End Get
            Set
                Me("LastTfBiu1left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("446")>  _
        Public Property LastTfBiu2Top() As Integer
            Get
                Return CType(Me("LastTfBiu2Top"),Integer)
            End Get
            Set
                Me("LastTfBiu2Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("798")>  _
        Public Property LastTfBiu2left() As Integer
            Get
                Return CType(Me("LastTfBiu2left"),Integer)
            End Get
            Set
                Me("LastTfBiu2left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("483")>  _
        Public Property LastTfBiu3Top() As Integer
            Get
                Return CType(Me("LastTfBiu3Top"),Integer)
            End Get
            Set
                Me("LastTfBiu3Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("791")>  _
        Public Property LastTfBiu3left() As Integer
            Get
                Return CType(Me("LastTfBiu3left"),Integer)
            End Get
            Set
                Me("LastTfBiu3left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("549")>  _
        Public Property LastTfBiu4Top() As Integer
            Get
                Return CType(Me("LastTfBiu4Top"),Integer)
            End Get
            Set
                Me("LastTfBiu4Top") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("767")>  _
        Public Property LastTfBiu4left() As Integer
            Get
                Return CType(Me("LastTfBiu4left"),Integer)
            End Get
            Set
                Me("LastTfBiu4left") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastTimeFormat() As Boolean
            Get
                Return CType(Me("LastTimeFormat"),Boolean)
            End Get
            Set
                Me("LastTimeFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastTurboMode() As Boolean
            Get
                Return CType(Me("LastTurboMode"),Boolean)
            End Get
            Set
                Me("LastTurboMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LastTx485Mode() As Boolean
            Get
                Return CType(Me("LastTx485Mode"),Boolean)
            End Get
            Set
                Me("LastTx485Mode") = value
            End Set
        End Property

        'Mono's settings provider writes a value that was never set (its default included) as an
        'empty one; each value is set to itself first, so that it is written as it reads.
        Private Sub MySettings_SettingsSaving(sender As Object, e As Global.System.ComponentModel.CancelEventArgs) Handles MyBase.SettingsSaving
            For Each Value As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                Value.PropertyValue = Value.PropertyValue
            Next
        End Sub
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.CyberCabinet.My.MySettings
            Get
                Return Global.CyberCabinet.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
