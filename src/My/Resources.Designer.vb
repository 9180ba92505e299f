Option Strict On
Option Explicit On


Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Button1.
        '''</summary>
        Friend ReadOnly Property Button1() As String
            Get
                Return ResourceManager.GetString("Button1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Button2.
        '''</summary>
        Friend ReadOnly Property Button2() As String
            Get
                Return ResourceManager.GetString("Button2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Search.
        '''</summary>
        Friend ReadOnly Property Button2Text() As String
            Get
                Return ResourceManager.GetString("Button2Text", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Button3.
        '''</summary>
        Friend ReadOnly Property Button3() As String
            Get
                Return ResourceManager.GetString("Button3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Show all.
        '''</summary>
        Friend ReadOnly Property Button3Text() As String
            Get
                Return ResourceManager.GetString("Button3Text", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Error.
        '''</summary>
        Friend ReadOnly Property [error]() As String
            Get
                Return ResourceManager.GetString("error", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to File.
        '''</summary>
        Friend ReadOnly Property File() As String
            Get
                Return ResourceManager.GetString("File", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Size.
        '''</summary>
        Friend ReadOnly Property Filesize() As String
            Get
                Return ResourceManager.GetString("Filesize", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Segoe UI.
        '''</summary>
        Friend ReadOnly Property Font() As String
            Get
                Return ResourceManager.GetString("Font", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to  threat(s) found..
        '''</summary>
        Friend ReadOnly Property Found() As String
            Get
                Return ResourceManager.GetString("Found", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Label1.
        '''</summary>
        Friend ReadOnly Property Label1() As String
            Get
                Return ResourceManager.GetString("Label1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to File : .
        '''</summary>
        Friend ReadOnly Property Label1Text() As String
            Get
                Return ResourceManager.GetString("Label1Text", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Label2.
        '''</summary>
        Friend ReadOnly Property Label2() As String
            Get
                Return ResourceManager.GetString("Label2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Unknown.
        '''</summary>
        Friend ReadOnly Property Label2Text() As String
            Get
                Return ResourceManager.GetString("Label2Text", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Label3.
        '''</summary>
        Friend ReadOnly Property Label3() As String
            Get
                Return ResourceManager.GetString("Label3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Threat found.
        '''</summary>
        Friend ReadOnly Property Label3Text() As String
            Get
                Return ResourceManager.GetString("Label3Text", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Label4.
        '''</summary>
        Friend ReadOnly Property Label4() As String
            Get
                Return ResourceManager.GetString("Label4", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Label5.
        '''</summary>
        Friend ReadOnly Property Label5() As String
            Get
                Return ResourceManager.GetString("Label5", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Label6.
        '''</summary>
        Friend ReadOnly Property Label6() As String
            Get
                Return ResourceManager.GetString("Label6", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ListView1.
        '''</summary>
        Friend ReadOnly Property Listview1() As String
            Get
                Return ResourceManager.GetString("Listview1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Logs.
        '''</summary>
        Friend ReadOnly Property Logs() As String
            Get
                Return ResourceManager.GetString("Logs", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to main.
        '''</summary>
        Friend ReadOnly Property main() As String
            Get
                Return ResourceManager.GetString("main", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Choose a folder that exists..
        '''</summary>
        Friend ReadOnly Property Nofolder() As String
            Get
                Return ResourceManager.GetString("Nofolder", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to ProgressBar1.
        '''</summary>
        Friend ReadOnly Property ProgressBar1() As String
            Get
                Return ResourceManager.GetString("ProgressBar1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Scan.
        '''</summary>
        Friend ReadOnly Property Scan() As String
            Get
                Return ResourceManager.GetString("Scan", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Scanlog.
        '''</summary>
        Friend ReadOnly Property Scanlog() As String
            Get
                Return ResourceManager.GetString("Scanlog", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Start.
        '''</summary>
        Friend ReadOnly Property Start() As String
            Get
                Return ResourceManager.GetString("Start", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Restore .
        '''</summary>
        Friend ReadOnly Property Sure() As String
            Get
                Return ResourceManager.GetString("Sure", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to TextBox1.
        '''</summary>
        Friend ReadOnly Property TextBox1() As String
            Get
                Return ResourceManager.GetString("TextBox1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Security.
        '''</summary>
        Friend ReadOnly Property Title() As String
            Get
                Return ResourceManager.GetString("Title", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Unable to restore: a file stands at its path or its folder is gone..
        '''</summary>
        Friend ReadOnly Property Unable2unquaran() As String
            Get
                Return ResourceManager.GetString("Unable2unquaran", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Unquarantine.
        '''</summary>
        Friend ReadOnly Property Unquarantine() As String
            Get
                Return ResourceManager.GetString("Unquarantine", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Threat.
        '''</summary>
        Friend ReadOnly Property Virus() As String
            Get
                Return ResourceManager.GetString("Virus", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to VirusFound.
        '''</summary>
        Friend ReadOnly Property virusfound() As String
            Get
                Return ResourceManager.GetString("virusfound", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to WELCOME.
        '''</summary>
        Friend ReadOnly Property WELCOME() As String
            Get
                Return ResourceManager.GetString("WELCOME", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Welcome to Security. Press Start to scan a folder for threats..
        '''</summary>
        Friend ReadOnly Property WelcomeText() As String
            Get
                Return ResourceManager.GetString("WelcomeText", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
