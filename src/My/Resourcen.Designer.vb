Option Strict On
Option Explicit On

Namespace My
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Resource_de
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("smscontrol.Resource-de", GetType(Resource_de).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The time for the message has not been reached yet. Plese try again later..
        '''</summary>
        Friend Shared ReadOnly Property AS001() As String
            Get
                Return ResourceManager.GetString("AS001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message can no longer be cancelled. It was successfully sent out.
        '''</summary>
        Friend Shared ReadOnly Property AS002() As String
            Get
                Return ResourceManager.GetString("AS002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been successfully cancelled.
        '''</summary>
        Friend Shared ReadOnly Property AS003() As String
            Get
                Return ResourceManager.GetString("AS003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to You are using an unidentified copy of the application.
        '''</summary>
        Friend Shared ReadOnly Property AS004() As String
            Get
                Return ResourceManager.GetString("AS004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The Send is already canceled..
        '''</summary>
        Friend Shared ReadOnly Property AS005() As String
            Get
                Return ResourceManager.GetString("AS005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The Send is already successfully created or sent..
        '''</summary>
        Friend Shared ReadOnly Property AS006() As String
            Get
                Return ResourceManager.GetString("AS006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been successfully sent..
        '''</summary>
        Friend Shared ReadOnly Property EC001() As String
            Get
                Return ResourceManager.GetString("EC001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been not sent..
        '''</summary>
        Friend Shared ReadOnly Property EC002() As String
            Get
                Return ResourceManager.GetString("EC002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The sending of the message was canceled..
        '''</summary>
        Friend Shared ReadOnly Property EC003() As String
            Get
                Return ResourceManager.GetString("EC003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attention: The current session was not closed properly!.
        '''</summary>
        Friend Shared ReadOnly Property EC004() As String
            Get
                Return ResourceManager.GetString("EC004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session was successfully closed..
        '''</summary>
        Friend Shared ReadOnly Property EC005() As String
            Get
                Return ResourceManager.GetString("EC005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session was successfully created..
        '''</summary>
        Friend Shared ReadOnly Property EC006() As String
            Get
                Return ResourceManager.GetString("EC006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session is already closed..
        '''</summary>
        Friend Shared ReadOnly Property EC007() As String
            Get
                Return ResourceManager.GetString("EC007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The preferences were successfully saved..
        '''</summary>
        Friend Shared ReadOnly Property EC008() As String
            Get
                Return ResourceManager.GetString("EC008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The connection to the network was lost..
        '''</summary>
        Friend Shared ReadOnly Property EC009() As String
            Get
                Return ResourceManager.GetString("EC009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The phone is not connected..
        '''</summary>
        Friend Shared ReadOnly Property EC010() As String
            Get
                Return ResourceManager.GetString("EC010", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The I/O error was successfully handled..
        '''</summary>
        Friend Shared ReadOnly Property EC011() As String
            Get
                Return ResourceManager.GetString("EC011", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The phone was reset and the session was closed.
        '''Possible causes:
        '''-A manual reseted phone.
        '''-The connection to the phone was physically lost.
        '''-Switch off the phone.
        '''-Manual removal of the session (Task Manager).
        '''.
        '''</summary>
        Friend Shared ReadOnly Property EC012() As String
            Get
                Return ResourceManager.GetString("EC012", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The requested &apos;SetupSession&apos; function is not supported by the target OS!.
        '''</summary>
        Friend Shared ReadOnly Property ER001() As String
            Get
                Return ResourceManager.GetString("ER001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The phone settings are not compatible to this application.
        '''The SMS application will be terminated..
        '''</summary>
        Friend Shared ReadOnly Property ER002() As String
            Get
                Return ResourceManager.GetString("ER002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Error while receiving an SMS. The Message cannot be displayed..
        '''</summary>
        Friend Shared ReadOnly Property ER003() As String
            Get
                Return ResourceManager.GetString("ER003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS001() As String
            Get
                Return ResourceManager.GetString("ZS001", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS002() As String
            Get
                Return ResourceManager.GetString("ZS002", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS003() As String
            Get
                Return ResourceManager.GetString("ZS003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS004() As String
            Get
                Return ResourceManager.GetString("ZS004", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS005() As String
            Get
                Return ResourceManager.GetString("ZS005", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS006() As String
            Get
                Return ResourceManager.GetString("ZS006", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS007() As String
            Get
                Return ResourceManager.GetString("ZS007", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS008() As String
            Get
                Return ResourceManager.GetString("ZS008", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS009() As String
            Get
                Return ResourceManager.GetString("ZS009", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Resource_fr
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("smscontrol.Resource-fr", GetType(Resource_fr).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The time for the message has not been reached yet. Plese try again later..
        '''</summary>
        Friend Shared ReadOnly Property AS001() As String
            Get
                Return ResourceManager.GetString("AS001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message can no longer be cancelled. It was successfully sent out.
        '''</summary>
        Friend Shared ReadOnly Property AS002() As String
            Get
                Return ResourceManager.GetString("AS002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been successfully cancelled.
        '''</summary>
        Friend Shared ReadOnly Property AS003() As String
            Get
                Return ResourceManager.GetString("AS003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to You are using an unidentified copy of the application.
        '''</summary>
        Friend Shared ReadOnly Property AS004() As String
            Get
                Return ResourceManager.GetString("AS004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The Send is already canceled..
        '''</summary>
        Friend Shared ReadOnly Property AS005() As String
            Get
                Return ResourceManager.GetString("AS005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The Send is already successfully created or sent..
        '''</summary>
        Friend Shared ReadOnly Property AS006() As String
            Get
                Return ResourceManager.GetString("AS006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been successfully sent..
        '''</summary>
        Friend Shared ReadOnly Property EC001() As String
            Get
                Return ResourceManager.GetString("EC001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been not sent..
        '''</summary>
        Friend Shared ReadOnly Property EC002() As String
            Get
                Return ResourceManager.GetString("EC002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The sending of the message was canceled..
        '''</summary>
        Friend Shared ReadOnly Property EC003() As String
            Get
                Return ResourceManager.GetString("EC003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attention: The current session was not closed properly!.
        '''</summary>
        Friend Shared ReadOnly Property EC004() As String
            Get
                Return ResourceManager.GetString("EC004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session was successfully closed..
        '''</summary>
        Friend Shared ReadOnly Property EC005() As String
            Get
                Return ResourceManager.GetString("EC005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session was successfully created..
        '''</summary>
        Friend Shared ReadOnly Property EC006() As String
            Get
                Return ResourceManager.GetString("EC006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session is already closed..
        '''</summary>
        Friend Shared ReadOnly Property EC007() As String
            Get
                Return ResourceManager.GetString("EC007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The preferences were successfully saved..
        '''</summary>
        Friend Shared ReadOnly Property EC008() As String
            Get
                Return ResourceManager.GetString("EC008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The connection to the network was lost..
        '''</summary>
        Friend Shared ReadOnly Property EC009() As String
            Get
                Return ResourceManager.GetString("EC009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The phone is not connected..
        '''</summary>
        Friend Shared ReadOnly Property EC010() As String
            Get
                Return ResourceManager.GetString("EC010", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The I/O error was successfully handled..
        '''</summary>
        Friend Shared ReadOnly Property EC011() As String
            Get
                Return ResourceManager.GetString("EC011", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The phone was reset and the session was closed.
        '''Possible causes:
        '''-A manual reseted phone.
        '''-The connection to the phone was physically lost.
        '''-Switch off the phone.
        '''-Manual removal of the session (Task Manager).
        '''.
        '''</summary>
        Friend Shared ReadOnly Property EC012() As String
            Get
                Return ResourceManager.GetString("EC012", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The requested &apos;SetupSession&apos; function is not supported by the target OS!.
        '''</summary>
        Friend Shared ReadOnly Property ER001() As String
            Get
                Return ResourceManager.GetString("ER001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The phone settings are not compatible to this application.
        '''The SMS application will be terminated..
        '''</summary>
        Friend Shared ReadOnly Property ER002() As String
            Get
                Return ResourceManager.GetString("ER002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Error while receiving an SMS. The Message cannot be displayed..
        '''</summary>
        Friend Shared ReadOnly Property ER003() As String
            Get
                Return ResourceManager.GetString("ER003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS001() As String
            Get
                Return ResourceManager.GetString("ZS001", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS002() As String
            Get
                Return ResourceManager.GetString("ZS002", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS003() As String
            Get
                Return ResourceManager.GetString("ZS003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS004() As String
            Get
                Return ResourceManager.GetString("ZS004", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS005() As String
            Get
                Return ResourceManager.GetString("ZS005", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS006() As String
            Get
                Return ResourceManager.GetString("ZS006", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS007() As String
            Get
                Return ResourceManager.GetString("ZS007", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS008() As String
            Get
                Return ResourceManager.GetString("ZS008", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS009() As String
            Get
                Return ResourceManager.GetString("ZS009", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Resource_it
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("smscontrol.Resource-it", GetType(Resource_it).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The time for the message has not been reached yet. Plese try again later..
        '''</summary>
        Friend Shared ReadOnly Property AS001() As String
            Get
                Return ResourceManager.GetString("AS001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message can no longer be cancelled. It was successfully sent out.
        '''</summary>
        Friend Shared ReadOnly Property AS002() As String
            Get
                Return ResourceManager.GetString("AS002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been successfully cancelled.
        '''</summary>
        Friend Shared ReadOnly Property AS003() As String
            Get
                Return ResourceManager.GetString("AS003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to You are using an unidentified copy of the application.
        '''</summary>
        Friend Shared ReadOnly Property AS004() As String
            Get
                Return ResourceManager.GetString("AS004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The Send is already canceled..
        '''</summary>
        Friend Shared ReadOnly Property AS005() As String
            Get
                Return ResourceManager.GetString("AS005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The Send is already successfully created or sent..
        '''</summary>
        Friend Shared ReadOnly Property AS006() As String
            Get
                Return ResourceManager.GetString("AS006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been successfully sent..
        '''</summary>
        Friend Shared ReadOnly Property EC001() As String
            Get
                Return ResourceManager.GetString("EC001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been not sent..
        '''</summary>
        Friend Shared ReadOnly Property EC002() As String
            Get
                Return ResourceManager.GetString("EC002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The sending of the message was canceled..
        '''</summary>
        Friend Shared ReadOnly Property EC003() As String
            Get
                Return ResourceManager.GetString("EC003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attention: The current session was not closed properly!.
        '''</summary>
        Friend Shared ReadOnly Property EC004() As String
            Get
                Return ResourceManager.GetString("EC004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session was successfully closed..
        '''</summary>
        Friend Shared ReadOnly Property EC005() As String
            Get
                Return ResourceManager.GetString("EC005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session was successfully created..
        '''</summary>
        Friend Shared ReadOnly Property EC006() As String
            Get
                Return ResourceManager.GetString("EC006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session is already closed..
        '''</summary>
        Friend Shared ReadOnly Property EC007() As String
            Get
                Return ResourceManager.GetString("EC007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The preferences were successfully saved..
        '''</summary>
        Friend Shared ReadOnly Property EC008() As String
            Get
                Return ResourceManager.GetString("EC008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The connection to the network was lost..
        '''</summary>
        Friend Shared ReadOnly Property EC009() As String
            Get
                Return ResourceManager.GetString("EC009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The phone is not connected..
        '''</summary>
        Friend Shared ReadOnly Property EC010() As String
            Get
                Return ResourceManager.GetString("EC010", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The I/O error was successfully handled..
        '''</summary>
        Friend Shared ReadOnly Property EC011() As String
            Get
                Return ResourceManager.GetString("EC011", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The phone was reset and the session was closed.
        '''Possible causes:
        '''-A manual reseted phone.
        '''-The connection to the phone was physically lost.
        '''-Switch off the phone.
        '''-Manual removal of the session (Task Manager).
        '''.
        '''</summary>
        Friend Shared ReadOnly Property EC012() As String
            Get
                Return ResourceManager.GetString("EC012", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The requested &apos;SetupSession&apos; function is not supported by the target OS!.
        '''</summary>
        Friend Shared ReadOnly Property ER001() As String
            Get
                Return ResourceManager.GetString("ER001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The phone settings are not compatible to this application.
        '''The SMS application will be terminated..
        '''</summary>
        Friend Shared ReadOnly Property ER002() As String
            Get
                Return ResourceManager.GetString("ER002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Error while receiving an SMS. The Message cannot be displayed..
        '''</summary>
        Friend Shared ReadOnly Property ER003() As String
            Get
                Return ResourceManager.GetString("ER003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS001() As String
            Get
                Return ResourceManager.GetString("ZS001", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS002() As String
            Get
                Return ResourceManager.GetString("ZS002", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS003() As String
            Get
                Return ResourceManager.GetString("ZS003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS004() As String
            Get
                Return ResourceManager.GetString("ZS004", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS005() As String
            Get
                Return ResourceManager.GetString("ZS005", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS006() As String
            Get
                Return ResourceManager.GetString("ZS006", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS007() As String
            Get
                Return ResourceManager.GetString("ZS007", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS008() As String
            Get
                Return ResourceManager.GetString("ZS008", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS009() As String
            Get
                Return ResourceManager.GetString("ZS009", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Resource_sp
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("smscontrol.Resource-sp", GetType(Resource_sp).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The time for the message has not been reached yet. Plese try again later..
        '''</summary>
        Friend Shared ReadOnly Property AS001() As String
            Get
                Return ResourceManager.GetString("AS001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message can no longer be cancelled. It was successfully sent out.
        '''</summary>
        Friend Shared ReadOnly Property AS002() As String
            Get
                Return ResourceManager.GetString("AS002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been successfully cancelled.
        '''</summary>
        Friend Shared ReadOnly Property AS003() As String
            Get
                Return ResourceManager.GetString("AS003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to You are using an unidentified copy of the application.
        '''</summary>
        Friend Shared ReadOnly Property AS004() As String
            Get
                Return ResourceManager.GetString("AS004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The Send is already canceled..
        '''</summary>
        Friend Shared ReadOnly Property AS005() As String
            Get
                Return ResourceManager.GetString("AS005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The Send is already successfully created or sent..
        '''</summary>
        Friend Shared ReadOnly Property AS006() As String
            Get
                Return ResourceManager.GetString("AS006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been successfully sent..
        '''</summary>
        Friend Shared ReadOnly Property EC001() As String
            Get
                Return ResourceManager.GetString("EC001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been not sent..
        '''</summary>
        Friend Shared ReadOnly Property EC002() As String
            Get
                Return ResourceManager.GetString("EC002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The sending of the message was canceled..
        '''</summary>
        Friend Shared ReadOnly Property EC003() As String
            Get
                Return ResourceManager.GetString("EC003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attention: The current session was not closed properly!.
        '''</summary>
        Friend Shared ReadOnly Property EC004() As String
            Get
                Return ResourceManager.GetString("EC004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session was successfully closed..
        '''</summary>
        Friend Shared ReadOnly Property EC005() As String
            Get
                Return ResourceManager.GetString("EC005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session was successfully created..
        '''</summary>
        Friend Shared ReadOnly Property EC006() As String
            Get
                Return ResourceManager.GetString("EC006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session is already closed..
        '''</summary>
        Friend Shared ReadOnly Property EC007() As String
            Get
                Return ResourceManager.GetString("EC007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The preferences were successfully saved..
        '''</summary>
        Friend Shared ReadOnly Property EC008() As String
            Get
                Return ResourceManager.GetString("EC008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The connection to the network was lost..
        '''</summary>
        Friend Shared ReadOnly Property EC009() As String
            Get
                Return ResourceManager.GetString("EC009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The requested &apos;SetupSession&apos; function is not supported by the target OS!.
        '''</summary>
        Friend Shared ReadOnly Property ER001() As String
            Get
                Return ResourceManager.GetString("ER001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The phone settings are not compatible to this application.
        '''The SMS application will be terminated..
        '''</summary>
        Friend Shared ReadOnly Property ER002() As String
            Get
                Return ResourceManager.GetString("ER002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Error while receiving an SMS. The Message cannot be displayed..
        '''</summary>
        Friend Shared ReadOnly Property ER003() As String
            Get
                Return ResourceManager.GetString("ER003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS001() As String
            Get
                Return ResourceManager.GetString("ZS001", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS002() As String
            Get
                Return ResourceManager.GetString("ZS002", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS003() As String
            Get
                Return ResourceManager.GetString("ZS003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS004() As String
            Get
                Return ResourceManager.GetString("ZS004", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS005() As String
            Get
                Return ResourceManager.GetString("ZS005", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS006() As String
            Get
                Return ResourceManager.GetString("ZS006", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS007() As String
            Get
                Return ResourceManager.GetString("ZS007", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS008() As String
            Get
                Return ResourceManager.GetString("ZS008", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS009() As String
            Get
                Return ResourceManager.GetString("ZS009", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Resource_uk
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("smscontrol.Resource-uk", GetType(Resource_uk).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The time for the message has not been reached yet. Plese try again later..
        '''</summary>
        Friend Shared ReadOnly Property AS001() As String
            Get
                Return ResourceManager.GetString("AS001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message can no longer be cancelled. It was successfully sent out.
        '''</summary>
        Friend Shared ReadOnly Property AS002() As String
            Get
                Return ResourceManager.GetString("AS002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been successfully cancelled.
        '''</summary>
        Friend Shared ReadOnly Property AS003() As String
            Get
                Return ResourceManager.GetString("AS003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to You are using an unidentified copy of the application.
        '''</summary>
        Friend Shared ReadOnly Property AS004() As String
            Get
                Return ResourceManager.GetString("AS004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The Send is already canceled..
        '''</summary>
        Friend Shared ReadOnly Property AS005() As String
            Get
                Return ResourceManager.GetString("AS005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The Send is already successfully created or sent..
        '''</summary>
        Friend Shared ReadOnly Property AS006() As String
            Get
                Return ResourceManager.GetString("AS006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been successfully sent..
        '''</summary>
        Friend Shared ReadOnly Property EC001() As String
            Get
                Return ResourceManager.GetString("EC001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The message has been not sent..
        '''</summary>
        Friend Shared ReadOnly Property EC002() As String
            Get
                Return ResourceManager.GetString("EC002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The sending of the message was canceled..
        '''</summary>
        Friend Shared ReadOnly Property EC003() As String
            Get
                Return ResourceManager.GetString("EC003", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attention: The current session was not closed properly!.
        '''</summary>
        Friend Shared ReadOnly Property EC004() As String
            Get
                Return ResourceManager.GetString("EC004", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session was successfully closed..
        '''</summary>
        Friend Shared ReadOnly Property EC005() As String
            Get
                Return ResourceManager.GetString("EC005", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session was successfully created..
        '''</summary>
        Friend Shared ReadOnly Property EC006() As String
            Get
                Return ResourceManager.GetString("EC006", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The session is already closed..
        '''</summary>
        Friend Shared ReadOnly Property EC007() As String
            Get
                Return ResourceManager.GetString("EC007", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The preferences were successfully saved..
        '''</summary>
        Friend Shared ReadOnly Property EC008() As String
            Get
                Return ResourceManager.GetString("EC008", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The connection to the network was lost..
        '''</summary>
        Friend Shared ReadOnly Property EC009() As String
            Get
                Return ResourceManager.GetString("EC009", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The phone is not connected..
        '''</summary>
        Friend Shared ReadOnly Property EC010() As String
            Get
                Return ResourceManager.GetString("EC010", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The I/O error was successfully handled..
        '''</summary>
        Friend Shared ReadOnly Property EC011() As String
            Get
                Return ResourceManager.GetString("EC011", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The phone was reset and the session was closed.
        '''Possible causes:
        '''-A manual reseted phone.
        '''-The connection to the phone was physically lost.
        '''-Switch off the phone.
        '''-Manual removal of the session (Task Manager).
        '''.
        '''</summary>
        Friend Shared ReadOnly Property EC012() As String
            Get
                Return ResourceManager.GetString("EC012", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The requested &apos;SetupSession&apos; function is not supported by the target OS!.
        '''</summary>
        Friend Shared ReadOnly Property ER001() As String
            Get
                Return ResourceManager.GetString("ER001", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to The phone settings are not compatible to this application.
        '''The SMS application will be terminated..
        '''</summary>
        Friend Shared ReadOnly Property ER002() As String
            Get
                Return ResourceManager.GetString("ER002", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Error while receiving an SMS. The Message cannot be displayed..
        '''</summary>
        Friend Shared ReadOnly Property ER003() As String
            Get
                Return ResourceManager.GetString("ER003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS001() As String
            Get
                Return ResourceManager.GetString("ZS001", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS002() As String
            Get
                Return ResourceManager.GetString("ZS002", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS003() As String
            Get
                Return ResourceManager.GetString("ZS003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS004() As String
            Get
                Return ResourceManager.GetString("ZS004", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS005() As String
            Get
                Return ResourceManager.GetString("ZS005", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS006() As String
            Get
                Return ResourceManager.GetString("ZS006", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS007() As String
            Get
                Return ResourceManager.GetString("ZS007", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS008() As String
            Get
                Return ResourceManager.GetString("ZS008", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZS009() As String
            Get
                Return ResourceManager.GetString("ZS009", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
