Imports System.Configuration

Namespace My

    ''' <summary>
    ''' The user settings kept between sessions: the K-Alpha-1 pointer box, the page orientation
    ''' ("Portrait" or "Landscape") and the print details.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits ApplicationSettingsBase

        ''' <summary>
        ''' One shared instance, wrapped by Synchronized, so every access goes through a thread-safe
        ''' settings wrapper.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        ''' Kept per user and False until first set; the indexer key must match the property name
        ''' exactly.
        ''' </summary>
        <UserScopedSetting(), DefaultSettingValue("False")>
        Public Property ChkBox3() As Boolean
            Get
                Return CType(Me("ChkBox3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ChkBox3") = value
            End Set
        End Property

        ''' <summary>
        ''' Held as plain text, so readers must compare against the exact words; any other stored
        ''' text comes back unchanged.
        ''' </summary>
        <UserScopedSetting(), DefaultSettingValue("Portrait")>
        Public Property pOrientation() As String
            Get
                Return CType(Me("pOrientation"), String)
            End Get
            Set(ByVal value As String)
                Me("pOrientation") = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to the text None for users who never set it.
        ''' </summary>
        <UserScopedSetting(), DefaultSettingValue("None")>
        Public Property gDetails() As String
            Get
                Return CType(Me("gDetails"), String)
            End Get
            Set(ByVal value As String)
                Me("gDetails") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' HideModuleName lets callers write My.Settings without naming this module.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As MySettings
            Get
                ' Hands back the same shared instance as Default, so the shutdown save writes what
                ' every caller changed.
                Return MySettings.Default
            End Get
        End Property
    End Module

End Namespace
