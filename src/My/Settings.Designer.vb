Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "12.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Otomatik Kaydetme İşlevselliği"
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
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Teri() As String
            Get
                Return CType(Me("Teri"),String)
            End Get
            Set
                Me("Teri") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Form1_Label1() As String
            Get
                Return CType(Me("Form1_Label1"),String)
            End Get
            Set
                Me("Form1_Label1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3, 3, 3, 3")>  _
        Public Property Icon_Orni() As Global.System.Windows.Forms.Padding
            Get
                Return CType(Me("Icon_Orni"),Global.System.Windows.Forms.Padding)
            End Get
            Set
                Me("Icon_Orni") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("16, 13")>  _
        Public Property Iconning_Orni() As Global.System.Drawing.Point
            Get
                Return CType(Me("Iconning_Orni"),Global.System.Drawing.Point)
            End Get
            Set
                Me("Iconning_Orni") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property Bahanning_Orni() As Global.System.Drawing.Point
            Get
                Return CType(Me("Bahanning_Orni"),Global.System.Drawing.Point)
            End Get
            Set
                Me("Bahanning_Orni") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("71, 600")>  _
        Public Property Bahanning_Ulkendigi() As Global.System.Drawing.Size
            Get
                Return CType(Me("Bahanning_Ulkendigi"),Global.System.Drawing.Size)
            End Get
            Set
                Me("Bahanning_Ulkendigi") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1, 122")>  _
        Public Property KoxirwBatirmasi_L() As Global.System.Drawing.Point
            Get
                Return CType(Me("KoxirwBatirmasi_L"),Global.System.Drawing.Point)
            End Get
            Set
                Me("KoxirwBatirmasi_L") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property KoxirwBatirmasi_T() As String
            Get
                Return CType(Me("KoxirwBatirmasi_T"),String)
            End Get
            Set
                Me("KoxirwBatirmasi_T") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Mazmun_Koxirw() As Boolean
            Get
                Return CType(Me("Mazmun_Koxirw"),Boolean)
            End Get
            Set
                Me("Mazmun_Koxirw") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Hozhalatin_Tereze() As Boolean
            Get
                Return CType(Me("Hozhalatin_Tereze"),Boolean)
            End Get
            Set
                Me("Hozhalatin_Tereze") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Jabih() As String
            Get
                Return CType(Me("Jabih"),String)
            End Get
            Set
                Me("Jabih") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Avtomatti_Hozhalw() As Boolean
            Get
                Return CType(Me("Avtomatti_Hozhalw"),Boolean)
            End Get
            Set
                Me("Avtomatti_Hozhalw") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.LanneTix.My.MySettings
            Get
                Return Global.LanneTix.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
