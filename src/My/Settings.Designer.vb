Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"),  _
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
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14.25pt")>  _
        Public Property Font() As Global.System.Drawing.Font
            Get
                Return CType(Me("Font"),Global.System.Drawing.Font)
            End Get
            Set
                Me("Font") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property WordWrap() As Boolean
            Get
                Return CType(Me("WordWrap"),Boolean)
            End Get
            Set
                Me("WordWrap") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("700, 800")>  _
        Public Property MainFmSize() As Global.System.Drawing.Size
            Get
                Return CType(Me("MainFmSize"),Global.System.Drawing.Size)
            End Get
            Set
                Me("MainFmSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("White")>  _
        Public Property BackgroundColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("BackgroundColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("BackgroundColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property TextColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("TextColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("TextColour") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"<ArrayOfString xmlns:xsi="&Global.Microsoft.VisualBasic.ChrW(34)&"h"& _ 
            "ttp://www.w3.org/2001/XMLSchema-instance"&Global.Microsoft.VisualBasic.ChrW(34)&" xmlns:xsd="&Global.Microsoft.VisualBasic.ChrW(34)&"http://www"& _ 
            ".w3.org/2001/XMLSchema"&Global.Microsoft.VisualBasic.ChrW(34)&" />")>  _
        Public Property Passwords() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("Passwords"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("Passwords") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property newpw() As Boolean
            Get
                Return CType(Me("newpw"),Boolean)
            End Get
            Set
                Me("newpw") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property prepw() As Boolean
            Get
                Return CType(Me("prepw"),Boolean)
            End Get
            Set
                Me("prepw") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property maxiForm() As Boolean
            Get
                Return CType(Me("maxiForm"),Boolean)
            End Get
            Set
                Me("maxiForm") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property closeLoc() As Global.System.Drawing.Point
            Get
                Return CType(Me("closeLoc"),Global.System.Drawing.Point)
            End Get
            Set
                Me("closeLoc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property cact() As Integer
            Get
                Return CType(Me("cact"),Integer)
            End Get
            Set
                Me("cact") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property cpass() As String
            Get
                Return CType(Me("cpass"),String)
            End Get
            Set
                Me("cpass") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property bold() As Boolean
            Get
                Return CType(Me("bold"),Boolean)
            End Get
            Set
                Me("bold") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property italic() As Boolean
            Get
                Return CType(Me("italic"),Boolean)
            End Get
            Set
                Me("italic") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property underline() As Boolean
            Get
                Return CType(Me("underline"),Boolean)
            End Get
            Set
                Me("underline") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property striketh() As Boolean
            Get
                Return CType(Me("striketh"),Boolean)
            End Get
            Set
                Me("striketh") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"<ArrayOfString xmlns:xsi="&Global.Microsoft.VisualBasic.ChrW(34)&"h"& _ 
            "ttp://www.w3.org/2001/XMLSchema-instance"&Global.Microsoft.VisualBasic.ChrW(34)&" xmlns:xsd="&Global.Microsoft.VisualBasic.ChrW(34)&"http://www"& _ 
            ".w3.org/2001/XMLSchema"&Global.Microsoft.VisualBasic.ChrW(34)&" />")>  _
        Public Property storingnames() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("storingnames"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("storingnames") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property myfi() As String
            Get
                Return CType(Me("myfi"),String)
            End Get
            Set
                Me("myfi") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Setting() As Integer
            Get
                Return CType(Me("Setting"),Integer)
            End Get
            Set
                Me("Setting") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property tempadd() As String
            Get
                Return CType(Me("tempadd"),String)
            End Get
            Set
                Me("tempadd") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("<?xml version=""1.0"" encoding=""utf-16""?>" & vbCrLf & _
            "<ArrayOfString xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>$=/.</string>" & vbCrLf & _
            "  <string>%f""g</string>" & vbCrLf & _
            "  <string>21#\</string>" & vbCrLf & _
            "  <string>wE""c</string>" & vbCrLf & _
            "  <string>}\\2</string>" & vbCrLf & _
            "  <string>'\ed</string>" & vbCrLf & _
            "  <string>pOd^</string>" & vbCrLf & _
            "  <string>cs{)</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>7&gt;&lt;)</string>" & vbCrLf & _
            "  <string>T!tS</string>" & vbCrLf & _
            "  <string>4&gt;F5</string>" & vbCrLf & _
            "  <string>/}gl</string>" & vbCrLf & _
            "  <string>:nJ~</string>" & vbCrLf & _
            "  <string>~::+</string>" & vbCrLf & _
            "  <string>3/?r</string>" & vbCrLf & _
            "  <string>aS/\</string>" & vbCrLf & _
            "  <string>,2Cc</string>" & vbCrLf & _
            "  <string>66/*</string>" & vbCrLf & _
            "  <string>SE==</string>" & vbCrLf & _
            "  <string>/?\[</string>" & vbCrLf & _
            "  <string>.[]e</string>" & vbCrLf & _
            "  <string>%???</string>" & vbCrLf & _
            "  <string>0()f</string>" & vbCrLf & _
            "  <string>f/?+</string>" & vbCrLf & _
            "  <string>0o()</string>" & vbCrLf & _
            "  <string>A1vB</string>" & vbCrLf & _
            "  <string>.&gt;&gt;&gt;</string>" & vbCrLf & _
            "  <string>:3-)</string>" & vbCrLf & _
            "  <string>fG6""</string>" & vbCrLf & _
            "  <string>AV\/</string>" & vbCrLf & _
            "  <string>/\a?</string>" & vbCrLf & _
            "  <string>~~[]</string>" & vbCrLf & _
            "  <string>h90&gt;</string>" & vbCrLf & _
            "  <string>+0Oo</string>" & vbCrLf & _
            "  <string>[]&lt;&lt;</string>" & vbCrLf & _
            "  <string>ii++</string>" & vbCrLf & _
            "  <string>+--+</string>" & vbCrLf & _
            "  <string>,,&lt;&gt;</string>" & vbCrLf & _
            "  <string>ab//</string>" & vbCrLf & _
            "  <string>""\/)</string>" & vbCrLf & _
            "  <string>lA$T</string>" & vbCrLf & _
            "  <string>&lt;&lt;-;</string>" & vbCrLf & _
            "  <string>?{&gt;~</string>" & vbCrLf & _
            "  <string>*+|-</string>" & vbCrLf & _
            "  <string>$=/\</string>" & vbCrLf & _
            "  <string>p/s+</string>" & vbCrLf & _
            "  <string>%Kk~</string>" & vbCrLf & _
            "  <string>3hJi</string>" & vbCrLf & _
            "  <string>B**d</string>" & vbCrLf & _
            "  <string>D+M=</string>" & vbCrLf & _
            "  <string>zA`?</string>" & vbCrLf & _
            "  <string>c""!}</string>" & vbCrLf & _
            "  <string>}~{L</string>" & vbCrLf & _
            "  <string>8o--</string>" & vbCrLf & _
            "  <string>g0{}</string>" & vbCrLf & _
            "  <string>[oo]</string>" & vbCrLf & _
            "  <string>~/2A</string>" & vbCrLf & _
            "  <string>A+M=</string>" & vbCrLf & _
            "  <string>G*?}</string>" & vbCrLf & _
            "  <string>[]//</string>" & vbCrLf & _
            "  <string>~-~:</string>" & vbCrLf & _
            "  <string>:/&lt;&gt;</string>" & vbCrLf & _
            "  <string>:);)</string>" & vbCrLf & _
            "  <string>*u?K</string>" & vbCrLf & _
            "  <string>U&amp;M=</string>" & vbCrLf & _
            "  <string>'!,2</string>" & vbCrLf & _
            "  <string>//\\</string>" & vbCrLf & _
            "  <string>8iTv</string>" & vbCrLf & _
            "  <string>tVbv</string>" & vbCrLf & _
            "  <string>/+./</string>" & vbCrLf & _
            "  <string>((()</string>" & vbCrLf & _
            "  <string>}/+i</string>" & vbCrLf & _
            "  <string>y0oY</string>" & vbCrLf & _
            "  <string>^\/^</string>" & vbCrLf & _
            "  <string>#/{6</string>" & vbCrLf & _
            "  <string>+CsS</string>" & vbCrLf & _
            "  <string>XxX)</string>" & vbCrLf & _
            "  <string>(+~)</string>" & vbCrLf & _
            "  <string>O3wV</string>" & vbCrLf & _
            "  <string>Pp/w</string>" & vbCrLf & _
            "  <string>Sp::</string>" & vbCrLf & _
            "  <string>:::;</string>" & vbCrLf & _
            "  <string>4/22</string>" & vbCrLf & _
            "  <string>9b[}</string>" & vbCrLf & _
            "  <string>.-/""</string>" & vbCrLf & _
            "  <string>""79T</string>" & vbCrLf & _
            "  <string>q%&lt;!</string>" & vbCrLf & _
            "  <string>&gt;&lt;&gt;&lt;</string>" & vbCrLf & _
            "  <string>`,/L</string>" & vbCrLf & _
            "  <string>+Rs^</string>" & vbCrLf & _
            "  <string>:~()</string>" & vbCrLf & _
            "  <string>:{-)</string>" & vbCrLf & _
            "  <string>(}-:</string>" & vbCrLf & _
            "  <string>S*2u</string>" & vbCrLf & _
            "  <string>+///</string>" & vbCrLf & _
            "  <string>V+?!</string>" & vbCrLf & _
            "  <string>\/vy</string>" & vbCrLf & _
            "  <string>Yy/.</string>" & vbCrLf & _
            "  <string>.}{.</string>" & vbCrLf & _
            "  <string>n^\/</string>" & vbCrLf & _
            "  <string>IU""""</string>" & vbCrLf & _
            "  <string>""&gt;&lt;""</string>" & vbCrLf & _
            "  <string>j,,E</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>43g,</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>.[]e</string>" & vbCrLf & _
            "  <string>4`~~</string>" & vbCrLf & _
            "  <string>sx|r</string>" & vbCrLf & _
            "  <string>\]9j</string>" & vbCrLf & _
            "  <string>e/c]</string>" & vbCrLf & _
            "  <string>0rwE</string>" & vbCrLf & _
            "  <string>i7#k</string>" & vbCrLf & _
            "  <string>`\'T</string>" & vbCrLf & _
            "  <string>de#/</string>" & vbCrLf & _
            "  <string>98O4</string>" & vbCrLf & _
            "  <string>f""\4</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>f}\\</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>09d#</string>" & vbCrLf & _
            "  <string>sdOP</string>" & vbCrLf & _
            "  <string>k)(-</string>" & vbCrLf & _
            "  <string>hIoO</string>" & vbCrLf & _
            "  <string>dxO/</string>" & vbCrLf & _
            "  <string>j89$</string>" & vbCrLf & _
            "  <string>09*(</string>" & vbCrLf & _
            "  <string>""[]}</string>" & vbCrLf & _
            "  <string>tanM</string>" & vbCrLf & _
            "  <string>ijUU</string>" & vbCrLf & _
            "  <string>io($</string>" & vbCrLf & _
            "  <string>K[90</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>\[jJ</string>" & vbCrLf & _
            "  <string>Qc?Y</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "  <string>P43^</string>" & vbCrLf & _
            "  <string>'""'""</string>" & vbCrLf & _
            "  <string>(&amp;(&amp;</string>" & vbCrLf & _
            "  <string>*!$#</string>" & vbCrLf & _
            "  <string>?L]\</string>" & vbCrLf & _
            "  <string>-_++</string>" & vbCrLf & _
            "  <string>D12\</string>" & vbCrLf & _
            "  <string>2```</string>" & vbCrLf & _
            "  <string>cCOo</string>" & vbCrLf & _
            "  <string>u7da</string>" & vbCrLf & _
            "  <string>,['""</string>" & vbCrLf & _
            "  <string>/\AV</string>" & vbCrLf & _
            "  <string>K---</string>" & vbCrLf & _
            "  <string>3@~`</string>" & vbCrLf & _
            "  <string>!@3m</string>" & vbCrLf & _
            "  <string>o3#z</string>" & vbCrLf & _
            "  <string>**ub</string>" & vbCrLf & _
            "  <string>6/3=</string>" & vbCrLf & _
            "  <string>2E""]</string>" & vbCrLf & _
            "  <string>SD[]</string>" & vbCrLf & _
            "  <string>\\$@</string>" & vbCrLf & _
            "  <string>q!*%</string>" & vbCrLf & _
            "  <string>+_@!</string>" & vbCrLf & _
            "  <string>l||l</string>" & vbCrLf & _
            "  <string>s&lt;&lt;*</string>" & vbCrLf & _
            "  <string>?4&amp;g</string>" & vbCrLf & _
            "  <string>&gt;sd@</string>" & vbCrLf & _
            "  <string>#!Dd</string>" & vbCrLf & _
            "  <string>MmM;</string>" & vbCrLf & _
            "  <string>``//</string>" & vbCrLf & _
            "  <string>p"";:</string>" & vbCrLf & _
            "  <string>SCco</string>" & vbCrLf & _
            "  <string>2on&gt;</string>" & vbCrLf & _
            "  <string>A|||</string>" & vbCrLf & _
            "  <string>ds2~</string>" & vbCrLf & _
            "  <string>s@#!</string>" & vbCrLf & _
            "  <string>&lt;:{+</string>" & vbCrLf & _
            "  <string>,&lt;.&gt;</string>" & vbCrLf & _
            "  <string>Ose?</string>" & vbCrLf & _
            "  <string>}{65</string>" & vbCrLf & _
            "  <string>}fuc</string>" & vbCrLf & _
            "  <string>#$%""</string>" & vbCrLf & _
            "  <string>@Dde</string>" & vbCrLf & _
            "  <string>&amp;7*8</string>" & vbCrLf & _
            "  <string>qnN|</string>" & vbCrLf & _
            "  <string>|mud</string>" & vbCrLf & _
            "  <string>43#$</string>" & vbCrLf & _
            "  <string>8231</string>" & vbCrLf & _
            "  <string>||{}</string>" & vbCrLf & _
            "  <string>OOO/</string>" & vbCrLf & _
            "  <string>/o\\</string>" & vbCrLf & _
            "  <string>d""""e</string>" & vbCrLf & _
            "  <string>oh,.</string>" & vbCrLf & _
            "  <string>/'/'</string>" & vbCrLf & _
            "  <string>dsaE</string>" & vbCrLf & _
            "  <string>@!!@</string>" & vbCrLf & _
            "  <string>3###</string>" & vbCrLf & _
            "  <string>((*)</string>" & vbCrLf & _
            "  <string>IOIO</string>" & vbCrLf & _
            "  <string>//**</string>" & vbCrLf & _
            "  <string>&gt;&lt;!!</string>" & vbCrLf & _
            "  <string>D__D</string>" & vbCrLf & _
            "  <string>B#@!</string>" & vbCrLf & _
            "  <string>2@2!</string>" & vbCrLf & _
            "  <string>BiK!</string>" & vbCrLf & _
            "  <string>||\\</string>" & vbCrLf & _
            "  <string>~&lt;&gt;~</string>" & vbCrLf & _
            "  <string>n""\s</string>" & vbCrLf & _
            "  <string>oOs^</string>" & vbCrLf & _
            "  <string>p[]Z</string>" & vbCrLf & _
            "  <string>Ds()</string>" & vbCrLf & _
            "  <string>asAs</string>" & vbCrLf & _
            "  <string>sd&gt;&lt;</string>" & vbCrLf & _
            "  <string>das~</string>" & vbCrLf & _
            "  <string>(Oo)</string>" & vbCrLf & _
            "  <string>A%#3</string>" & vbCrLf & _
            "  <string>xcX(</string>" & vbCrLf & _
            "  <string>pm$$</string>" & vbCrLf & _
            "  <string>|)?&lt;</string>" & vbCrLf & _
            "  <string>?|3%</string>" & vbCrLf & _
            "  <string>??/\</string>" & vbCrLf & _
            "  <string>G&amp;8&amp;</string>" & vbCrLf & _
            "  <string>f7;""</string>" & vbCrLf & _
            "  <string>312d</string>" & vbCrLf & _
            "  <string>opk_</string>" & vbCrLf & _
            "  <string>s??+</string>" & vbCrLf & _
            "  <string>:""D*</string>" & vbCrLf & _
            "  <string>e16}</string>" & vbCrLf & _
            "  <string>ew@!</string>" & vbCrLf & _
            "  <string>#!\|</string>" & vbCrLf & _
            "  <string>e3!2</string>" & vbCrLf & _
            "  <string>&gt;&gt;&gt;@</string>" & vbCrLf & _
            "  <string>321v</string>" & vbCrLf & _
            "  <string>kL3`</string>" & vbCrLf & _
            "  <string>Qc?/</string>" & vbCrLf & _
            "  <string>A1vB</string>" & vbCrLf & _
            "  <string>.&gt;&gt;&gt;</string>" & vbCrLf & _
            "  <string>:3-)</string>" & vbCrLf & _
            "  <string>fG6""</string>" & vbCrLf & _
            "  <string>AV\/</string>" & vbCrLf & _
            "  <string>/\a?</string>" & vbCrLf & _
            "  <string>~~[]</string>" & vbCrLf & _
            "  <string>h90&gt;</string>" & vbCrLf & _
            "  <string>+0Oo</string>" & vbCrLf & _
            "  <string>0o()</string>" & vbCrLf & _
            "  <string>lA$T</string>" & vbCrLf & _
            "  <string>/}gl</string>" & vbCrLf & _
            "  <string>:nJ~</string>" & vbCrLf & _
            "  <string>~::+</string>" & vbCrLf & _
            "  <string>3/?r</string>" & vbCrLf & _
            "  <string>aS/\</string>" & vbCrLf & _
            "  <string>,2Cc</string>" & vbCrLf & _
            "  <string>66/*</string>" & vbCrLf & _
            "  <string>SE==</string>" & vbCrLf & _
            "  <string>/?\[</string>" & vbCrLf & _
            "  <string>%???</string>" & vbCrLf & _
            "  <string>0()f</string>" & vbCrLf & _
            "  <string>f/?+</string>" & vbCrLf & _
            "  <string>[]&lt;&lt;</string>" & vbCrLf & _
            "  <string>ii++</string>" & vbCrLf & _
            "  <string>+--+</string>" & vbCrLf & _
            "  <string>,,&lt;&gt;</string>" & vbCrLf & _
            "  <string>ab//</string>" & vbCrLf & _
            "  <string>""\/)</string>" & vbCrLf & _
            "  <string>8iTv</string>" & vbCrLf & _
            "  <string>tVbv</string>" & vbCrLf & _
            "  <string>/+./</string>" & vbCrLf & _
            "  <string>((()</string>" & vbCrLf & _
            "  <string>}/+i</string>" & vbCrLf & _
            "  <string>y0oY</string>" & vbCrLf & _
            "  <string>n^\/</string>" & vbCrLf & _
            "  <string>IU""""</string>" & vbCrLf & _
            "  <string>""&gt;&lt;""</string>" & vbCrLf & _
            "  <string>j,,E</string>" & vbCrLf & _
            "  <string>????</string>" & vbCrLf & _
            "</ArrayOfString>")>  _
        Public Property cryPlist() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("cryPlist"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("cryPlist") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property cver() As Integer
            Get
                Return CType(Me("cver"),Integer)
            End Get
            Set
                Me("cver") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("14")>  _
        Public Property fval() As Integer
            Get
                Return CType(Me("fval"),Integer)
            End Get
            Set
                Me("fval") = value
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
        Friend ReadOnly Property Settings() As Global.Remember_Pad.My.MySettings
            Get
                Return Global.Remember_Pad.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
