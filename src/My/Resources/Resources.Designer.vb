Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("NAFTASystemCheck.Resources", GetType(Resources).Assembly)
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
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property INFO_3RDFIREWALL() As String
            Get
                Return ResourceManager.GetString("INFO_3RDFIREWALL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INFO_ADMINUSER() As String
            Get
                Return ResourceManager.GetString("INFO_ADMINUSER", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INFO_ANTISPYWARE() As String
            Get
                Return ResourceManager.GetString("INFO_ANTISPYWARE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INFO_ANTIVIRUS() As String
            Get
                Return ResourceManager.GetString("INFO_ANTIVIRUS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INFO_DOMAINSGROUPS() As String
            Get
                Return ResourceManager.GetString("INFO_DOMAINSGROUPS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INFO_FIREWALL() As String
            Get
                Return ResourceManager.GetString("INFO_FIREWALL", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INFO_FREESPACE() As String
            Get
                Return ResourceManager.GetString("INFO_FREESPACE", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INFO_OS() As String
            Get
                Return ResourceManager.GetString("INFO_OS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INFO_OSVERSION() As String
            Get
                Return ResourceManager.GetString("INFO_OSVERSION", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INFO_PROCESSOR() As String
            Get
                Return ResourceManager.GetString("INFO_PROCESSOR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INFO_RAM() As String
            Get
                Return ResourceManager.GetString("INFO_RAM", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INFO_UAC() As String
            Get
                Return ResourceManager.GetString("INFO_UAC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property INFO_VIDRES() As String
            Get
                Return ResourceManager.GetString("INFO_VIDRES", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
