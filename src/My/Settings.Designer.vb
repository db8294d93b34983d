Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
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
         Global.System.Configuration.DefaultSettingValueAttribute("No")>  _
        Public Property AC_Edit_Inv() As String
            Get
                Return CType(Me("AC_Edit_Inv"),String)
            End Get
            Set
                Me("AC_Edit_Inv") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("No")>  _
        Public Property AC_Invoice() As String
            Get
                Return CType(Me("AC_Invoice"),String)
            End Get
            Set
                Me("AC_Invoice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("No")>  _
        Public Property AC_Offer() As String
            Get
                Return CType(Me("AC_Offer"),String)
            End Get
            Set
                Me("AC_Offer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("No")>  _
        Public Property AC_Product() As String
            Get
                Return CType(Me("AC_Product"),String)
            End Get
            Set
                Me("AC_Product") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("No")>  _
        Public Property AC_Stock() As String
            Get
                Return CType(Me("AC_Stock"),String)
            End Get
            Set
                Me("AC_Stock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("No")>  _
        Public Property Cus_Info() As String
            Get
                Return CType(Me("Cus_Info"),String)
            End Get
            Set
                Me("Cus_Info") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("No")>  _
        Public Property Direct_Cart() As String
            Get
                Return CType(Me("Direct_Cart"),String)
            End Get
            Set
                Me("Direct_Cart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InputerID() As String
            Get
                Return CType(Me("InputerID"),String)
            End Get
            Set
                Me("InputerID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property U_Name() As String
            Get
                Return CType(Me("U_Name"),String)
            End Get
            Set
                Me("U_Name") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property U_role() As String
            Get
                Return CType(Me("U_role"),String)
            End Get
            Set
                Me("U_role") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PIID() As String
            Get
                Return CType(Me("PIID"),String)
            End Get
            Set
                Me("PIID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Normals")>  _
        Public Property Rep_Print() As String
            Get
                Return CType(Me("Rep_Print"),String)
            End Get
            Set
                Me("Rep_Print") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("No")>  _
        Public Property Vats() As String
            Get
                Return CType(Me("Vats"),String)
            End Get
            Set
                Me("Vats") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Vat_Amo() As String
            Get
                Return CType(Me("Vat_Amo"),String)
            End Get
            Set
                Me("Vat_Amo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("No")>  _
        Public Property Remove_Vendor_ads() As String
            Get
                Return CType(Me("Remove_Vendor_ads"),String)
            End Get
            Set
                Me("Remove_Vendor_ads") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yes")>  _
        Public Property Rep_Foot_Thenkyou() As String
            Get
                Return CType(Me("Rep_Foot_Thenkyou"),String)
            End Get
            Set
                Me("Rep_Foot_Thenkyou") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Rep_web_ads() As String
            Get
                Return CType(Me("Rep_web_ads"),String)
            End Get
            Set
                Me("Rep_web_ads") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("No")>  _
        Public Property Show_inCherge() As String
            Get
                Return CType(Me("Show_inCherge"),String)
            End Get
            Set
                Me("Show_inCherge") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("RestaurantMasterPro.db")>  _
        Public Property Database_File() As String
            Get
                Return CType(Me("Database_File"),String)
            End Get
            Set
                Me("Database_File") = value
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
        Friend ReadOnly Property Settings() As Global.Restaurant_Master_Pro.My.MySettings
            Get
                Return Global.Restaurant_Master_Pro.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
