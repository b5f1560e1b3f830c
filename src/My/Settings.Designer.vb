Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("GradientInactiveCaption")>  _
        Public Property MessageHeaderColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("MessageHeaderColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("MessageHeaderColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property MessageTitleColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("MessageTitleColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("MessageTitleColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("GradientInactiveCaption")>  _
        Public Property WindowBackColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("WindowBackColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("WindowBackColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("InactiveCaptionText")>  _
        Public Property MessageBackColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("MessageBackColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("MessageBackColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property MessageTextColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("MessageTextColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("MessageTextColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("InactiveCaptionText")>  _
        Public Property IconBackColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("IconBackColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("IconBackColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MessageTextitle() As String
            Get
                Return CType(Me("MessageTextitle"),String)
            End Get
            Set
                Me("MessageTextitle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Messagetextmessage() As String
            Get
                Return CType(Me("Messagetextmessage"),String)
            End Get
            Set
                Me("Messagetextmessage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property Mesageiconimage() As Global.System.Drawing.Size
            Get
                Return CType(Me("Mesageiconimage"),Global.System.Drawing.Size)
            End Get
            Set
                Me("Mesageiconimage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("150, 100")>  _
        Public Property Form1Location1() As Global.System.Drawing.Point
            Get
                Return CType(Me("Form1Location1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("Form1Location1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property ClockLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("ClockLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("ClockLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property StopwatchLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("StopwatchLocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("StopwatchLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property Countdownlocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("Countdownlocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("Countdownlocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property Calendarlocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("Calendarlocation"),Global.System.Drawing.Point)
            End Get
            Set
                Me("Calendarlocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowAlarmClock() As Boolean
            Get
                Return CType(Me("ShowAlarmClock"),Boolean)
            End Get
            Set
                Me("ShowAlarmClock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FormatCombox() As Integer
            Get
                Return CType(Me("FormatCombox"),Integer)
            End Get
            Set
                Me("FormatCombox") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ClockRadioNone() As Boolean
            Get
                Return CType(Me("ClockRadioNone"),Boolean)
            End Get
            Set
                Me("ClockRadioNone") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ClockRadioLine() As Boolean
            Get
                Return CType(Me("ClockRadioLine"),Boolean)
            End Get
            Set
                Me("ClockRadioLine") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ClockRadio3d() As Boolean
            Get
                Return CType(Me("ClockRadio3d"),Boolean)
            End Get
            Set
                Me("ClockRadio3d") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TransparentClock() As Boolean
            Get
                Return CType(Me("TransparentClock"),Boolean)
            End Get
            Set
                Me("TransparentClock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property LockVindowPosition() As Boolean
            Get
                Return CType(Me("LockVindowPosition"),Boolean)
            End Get
            Set
                Me("LockVindowPosition") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Colclock() As Boolean
            Get
                Return CType(Me("Colclock"),Boolean)
            End Get
            Set
                Me("Colclock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ImageClock() As Boolean
            Get
                Return CType(Me("ImageClock"),Boolean)
            End Get
            Set
                Me("ImageClock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SkinsClock() As Boolean
            Get
                Return CType(Me("SkinsClock"),Boolean)
            End Get
            Set
                Me("SkinsClock") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property ClockFontColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("ClockFontColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ClockFontColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ControlDark")>  _
        Public Property ClockBackColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("ClockBackColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ClockBackColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Times New Roman, 24pt, style=Italic")>  _
        Public Property ClcockFont() As Global.System.Drawing.Font
            Get
                Return CType(Me("ClcockFont"),Global.System.Drawing.Font)
            End Get
            Set
                Me("ClcockFont") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StopwatchShow() As Boolean
            Get
                Return CType(Me("StopwatchShow"),Boolean)
            End Get
            Set
                Me("StopwatchShow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property StopwatchTopMost() As Boolean
            Get
                Return CType(Me("StopwatchTopMost"),Boolean)
            End Get
            Set
                Me("StopwatchTopMost") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property StopwatchTextColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("StopwatchTextColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("StopwatchTextColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CoundownShow() As Boolean
            Get
                Return CType(Me("CoundownShow"),Boolean)
            End Get
            Set
                Me("CoundownShow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CoundownTopMost() As Boolean
            Get
                Return CType(Me("CoundownTopMost"),Boolean)
            End Get
            Set
                Me("CoundownTopMost") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property CoundownTextColos() As Global.System.Drawing.Color
            Get
                Return CType(Me("CoundownTextColos"),Global.System.Drawing.Color)
            End Get
            Set
                Me("CoundownTextColos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CountMessageTopMost() As Boolean
            Get
                Return CType(Me("CountMessageTopMost"),Boolean)
            End Get
            Set
                Me("CountMessageTopMost") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property StickNotesTopMost() As Boolean
            Get
                Return CType(Me("StickNotesTopMost"),Boolean)
            End Get
            Set
                Me("StickNotesTopMost") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("InactiveCaptionText")>  _
        Public Property StickyNoteBackColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("StickyNoteBackColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("StickyNoteBackColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property StickyNoteTitleColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("StickyNoteTitleColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("StickyNoteTitleColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("GradientInactiveCaption")>  _
        Public Property StickynoteTitleBackColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("StickynoteTitleBackColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("StickynoteTitleBackColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("255, 255, 192")>  _
        Public Property CalendarBackColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("CalendarBackColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("CalendarBackColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Chocolate")>  _
        Public Property CalendarHeaderColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("CalendarHeaderColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("CalendarHeaderColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property CalendarFontColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("CalendarFontColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("CalendarFontColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("PeachPuff")>  _
        Public Property CalendarMonthColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("CalendarMonthColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("CalendarMonthColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Salmon")>  _
        Public Property CalendarDeactiveColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("CalendarDeactiveColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("CalendarDeactiveColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("255, 255, 192")>  _
        Public Property SecondCalendarBackColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("SecondCalendarBackColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("SecondCalendarBackColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Chocolate")>  _
        Public Property SecondCalendarHeaderColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("SecondCalendarHeaderColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("SecondCalendarHeaderColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property SecondCalendarFontColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("SecondCalendarFontColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("SecondCalendarFontColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("PeachPuff")>  _
        Public Property SecondCalendarMonthColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("SecondCalendarMonthColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("SecondCalendarMonthColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Salmon")>  _
        Public Property SecondCalendarDeactiveColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("SecondCalendarDeactiveColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("SecondCalendarDeactiveColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowSecondCalendar() As Boolean
            Get
                Return CType(Me("ShowSecondCalendar"),Boolean)
            End Get
            Set
                Me("ShowSecondCalendar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowSecondCalendarTopMost() As Boolean
            Get
                Return CType(Me("ShowSecondCalendarTopMost"),Boolean)
            End Get
            Set
                Me("ShowSecondCalendarTopMost") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowSecondCaleCheckbox() As Boolean
            Get
                Return CType(Me("ShowSecondCaleCheckbox"),Boolean)
            End Get
            Set
                Me("ShowSecondCaleCheckbox") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowSecondUpDown() As Boolean
            Get
                Return CType(Me("ShowSecondUpDown"),Boolean)
            End Get
            Set
                Me("ShowSecondUpDown") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SecondCalendarlong() As Integer
            Get
                Return CType(Me("SecondCalendarlong"),Integer)
            End Get
            Set
                Me("SecondCalendarlong") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowtodayCircle() As Boolean
            Get
                Return CType(Me("ShowtodayCircle"),Boolean)
            End Get
            Set
                Me("ShowtodayCircle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowCalendarToday() As Boolean
            Get
                Return CType(Me("ShowCalendarToday"),Boolean)
            End Get
            Set
                Me("ShowCalendarToday") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ShowWeekandNumbers() As Boolean
            Get
                Return CType(Me("ShowWeekandNumbers"),Boolean)
            End Get
            Set
                Me("ShowWeekandNumbers") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FirstDayCalendar() As Integer
            Get
                Return CType(Me("FirstDayCalendar"),Integer)
            End Get
            Set
                Me("FirstDayCalendar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TabControli() As Integer
            Get
                Return CType(Me("TabControli"),Integer)
            End Get
            Set
                Me("TabControli") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Gainsboro")>  _
        Public Property toolbuttoni1() As Global.System.Drawing.Color
            Get
                Return CType(Me("toolbuttoni1"),Global.System.Drawing.Color)
            End Get
            Set
                Me("toolbuttoni1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("WhiteSmoke")>  _
        Public Property toolbuttoni2() As Global.System.Drawing.Color
            Get
                Return CType(Me("toolbuttoni2"),Global.System.Drawing.Color)
            End Get
            Set
                Me("toolbuttoni2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("WhiteSmoke")>  _
        Public Property toolbuttoni3() As Global.System.Drawing.Color
            Get
                Return CType(Me("toolbuttoni3"),Global.System.Drawing.Color)
            End Get
            Set
                Me("toolbuttoni3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("WhiteSmoke")>  _
        Public Property toolbuttoni4() As Global.System.Drawing.Color
            Get
                Return CType(Me("toolbuttoni4"),Global.System.Drawing.Color)
            End Get
            Set
                Me("toolbuttoni4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("WhiteSmoke")>  _
        Public Property toolbuttoni5() As Global.System.Drawing.Color
            Get
                Return CType(Me("toolbuttoni5"),Global.System.Drawing.Color)
            End Get
            Set
                Me("toolbuttoni5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("WhiteSmoke")>  _
        Public Property toolbuttoni6() As Global.System.Drawing.Color
            Get
                Return CType(Me("toolbuttoni6"),Global.System.Drawing.Color)
            End Get
            Set
                Me("toolbuttoni6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Setting() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Setting"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("Setting") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.WindowsApplication1.My.MySettings
            Get
                Return Global.WindowsApplication1.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
