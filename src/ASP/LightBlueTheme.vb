' Supplies an ASP.NET page theme that links one stylesheet and defines no control skins, exposed
' through the PageTheme overrides the framework reads.
Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class LightBlueTheme
    Inherits Global.System.Web.UI.PageTheme

    Private Shared __initialized As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The shared flag is set by the first instance and stays set; nothing else happens here.
        If Not __initialized Then
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property AppRelativeTemplateSourceDirectory() As String
        Get
            Return "/AF_Production_2010/App_Themes/LightBlueTheme/"
        End Get
    End Property

#Region "StyleSheets"
    ''' <summary>
    ''' The ~ prefix makes the path resolve from the application root.
    ''' </summary>
    Private __linkedStyleSheets As String() = New String() {"~/App_Themes/LightBlueTheme/LightBlue.css"}
    Protected Overrides ReadOnly Property LinkedStyleSheets As String()
        Get
            Return __linkedStyleSheets
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Starts at capacity 0 and nothing here adds skins, so it stays empty.
    ''' </summary>
    Private __controlSkins As New Global.System.Collections.Specialized.HybridDictionary(0)
    Protected Overrides ReadOnly Property ControlSkins As Global.System.Collections.IDictionary
        Get
            Return __controlSkins
        End Get
    End Property
End Class
End Namespace
