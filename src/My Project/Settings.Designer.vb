' The project's user-scoped settings, read and written as My.Settings by Form1, Form3 and Form4.
' Each value is kept in the user's settings file by My.Settings.Save().

Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
        Public Property WindowPosition() As Global.System.Drawing.Point
            Get
                Return CType(Me("WindowPosition"), Global.System.Drawing.Point)
            End Get
            Set(ByVal value As Global.System.Drawing.Point)
                Me("WindowPosition") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Custom1")> _
        Public Property CustomOneName() As String
            Get
                Return CType(Me("CustomOneName"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomOneName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Custom2")> _
        Public Property CustomTwoName() As String
            Get
                Return CType(Me("CustomTwoName"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomTwoName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Custom3")> _
        Public Property CustomThreeName() As String
            Get
                Return CType(Me("CustomThreeName"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomThreeName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Custom4")> _
        Public Property CustomFourName() As String
            Get
                Return CType(Me("CustomFourName"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomFourName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Custom5")> _
        Public Property CustomFiveName() As String
            Get
                Return CType(Me("CustomFiveName"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomFiveName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Custom6")> _
        Public Property CustomSixName() As String
            Get
                Return CType(Me("CustomSixName"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomSixName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Custom7")> _
        Public Property CustomSevenName() As String
            Get
                Return CType(Me("CustomSevenName"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomSevenName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Custom8")> _
        Public Property CustomEightName() As String
            Get
                Return CType(Me("CustomEightName"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomEightName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Custom9")> _
        Public Property CustomNineName() As String
            Get
                Return CType(Me("CustomNineName"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomNineName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Custom10")> _
        Public Property CustomTenName() As String
            Get
                Return CType(Me("CustomTenName"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomTenName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Custom11")> _
        Public Property CustomElevenName() As String
            Get
                Return CType(Me("CustomElevenName"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomElevenName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Custom12")> _
        Public Property CustomTwelveName() As String
            Get
                Return CType(Me("CustomTwelveName"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomTwelveName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CustomOneTalk() As String
            Get
                Return CType(Me("CustomOneTalk"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomOneTalk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CustomTwoTalk() As String
            Get
                Return CType(Me("CustomTwoTalk"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomTwoTalk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CustomThreeTalk() As String
            Get
                Return CType(Me("CustomThreeTalk"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomThreeTalk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CustomFourTalk() As String
            Get
                Return CType(Me("CustomFourTalk"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomFourTalk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CustomFiveTalk() As String
            Get
                Return CType(Me("CustomFiveTalk"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomFiveTalk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CustomSixTalk() As String
            Get
                Return CType(Me("CustomSixTalk"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomSixTalk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CustomSevenTalk() As String
            Get
                Return CType(Me("CustomSevenTalk"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomSevenTalk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CustomEightTalk() As String
            Get
                Return CType(Me("CustomEightTalk"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomEightTalk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CustomNineTalk() As String
            Get
                Return CType(Me("CustomNineTalk"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomNineTalk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CustomTenTalk() As String
            Get
                Return CType(Me("CustomTenTalk"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomTenTalk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CustomElevenTalk() As String
            Get
                Return CType(Me("CustomElevenTalk"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomElevenTalk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CustomTwelveTalk() As String
            Get
                Return CType(Me("CustomTwelveTalk"), String)
            End Get
            Set(ByVal value As String)
                Me("CustomTwelveTalk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroOne() As String
            Get
                Return CType(Me("MacroOne"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroOne") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroTwo() As String
            Get
                Return CType(Me("MacroTwo"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroTwo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroThree() As String
            Get
                Return CType(Me("MacroThree"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroThree") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroFour() As String
            Get
                Return CType(Me("MacroFour"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroFour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroFive() As String
            Get
                Return CType(Me("MacroFive"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroFive") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroSix() As String
            Get
                Return CType(Me("MacroSix"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroSix") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroSeven() As String
            Get
                Return CType(Me("MacroSeven"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroSeven") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroEight() As String
            Get
                Return CType(Me("MacroEight"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroEight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroNine() As String
            Get
                Return CType(Me("MacroNine"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroNine") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroTen() As String
            Get
                Return CType(Me("MacroTen"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroTen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroEleven() As String
            Get
                Return CType(Me("MacroEleven"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroEleven") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroTwelve() As String
            Get
                Return CType(Me("MacroTwelve"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroTwelve") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroThirteen() As String
            Get
                Return CType(Me("MacroThirteen"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroThirteen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroFourteen() As String
            Get
                Return CType(Me("MacroFourteen"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroFourteen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroFifteen() As String
            Get
                Return CType(Me("MacroFifteen"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroFifteen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroSixteen() As String
            Get
                Return CType(Me("MacroSixteen"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroSixteen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroSeventeen() As String
            Get
                Return CType(Me("MacroSeventeen"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroSeventeen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroEighteen() As String
            Get
                Return CType(Me("MacroEighteen"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroEighteen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroNineteen() As String
            Get
                Return CType(Me("MacroNineteen"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroNineteen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroTwenty() As String
            Get
                Return CType(Me("MacroTwenty"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroTwenty") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroTwentyOne() As String
            Get
                Return CType(Me("MacroTwentyOne"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroTwentyOne") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroTwentyTwo() As String
            Get
                Return CType(Me("MacroTwentyTwo"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroTwentyTwo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroTwentyThree() As String
            Get
                Return CType(Me("MacroTwentyThree"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroTwentyThree") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroTwentyFour() As String
            Get
                Return CType(Me("MacroTwentyFour"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroTwentyFour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroTwentyFive() As String
            Get
                Return CType(Me("MacroTwentyFive"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroTwentyFive") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroTwentySix() As String
            Get
                Return CType(Me("MacroTwentySix"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroTwentySix") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroTwentySeven() As String
            Get
                Return CType(Me("MacroTwentySeven"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroTwentySeven") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroTwentyEight() As String
            Get
                Return CType(Me("MacroTwentyEight"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroTwentyEight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroTwentyNine() As String
            Get
                Return CType(Me("MacroTwentyNine"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroTwentyNine") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroThirty() As String
            Get
                Return CType(Me("MacroThirty"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroThirty") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroThirtyOne() As String
            Get
                Return CType(Me("MacroThirtyOne"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroThirtyOne") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MacroThirtyTwo() As String
            Get
                Return CType(Me("MacroThirtyTwo"), String)
            End Get
            Set(ByVal value As String)
                Me("MacroThirtyTwo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("No")> _
        Public Property AlwaysOnTop() As String
            Get
                Return CType(Me("AlwaysOnTop"), String)
            End Get
            Set(ByVal value As String)
                Me("AlwaysOnTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Yes")> _
        Public Property ShowHideWindow() As String
            Get
                Return CType(Me("ShowHideWindow"), String)
            End Get
            Set(ByVal value As String)
                Me("ShowHideWindow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")> _
        Public Property TalkDelay() As Integer
            Get
                Return CType(Me("TalkDelay"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TalkDelay") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.ExpressIt.My.MySettings
            Get
                Return Global.ExpressIt.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
