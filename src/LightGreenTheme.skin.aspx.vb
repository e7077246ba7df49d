' Supplies a page theme that adds one stylesheet link to pages using it and applies no control
' skins.
Imports System.Web.UI
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class LightGreenTheme
    Inherits PageTheme

    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
        Get
            Return "/maxblox/App_Themes/LightGreenTheme/"
        End Get
    End Property

    ''' <summary>
    ''' The leading tilde is resolved against the application root, so the link stays correct
    ''' wherever the page sits.
    ''' </summary>
    Private __linkedStyleSheets As String() = New String() {"~/App_Themes/LightGreenTheme/LightGreen.css"}
    Protected Overrides ReadOnly Property LinkedStyleSheets() As String()
        Get
            Return __linkedStyleSheets
        End Get
    End Property

    ''' <summary>
    ''' Nothing is added to this dictionary, so controls get no skin properties from the theme.
    ''' </summary>
    Private __controlSkins As New Collections.Specialized.HybridDictionary(0)
    Protected Overrides ReadOnly Property ControlSkins() As System.Collections.IDictionary
        Get
            Return __controlSkins
        End Get
    End Property
End Class

End Namespace
