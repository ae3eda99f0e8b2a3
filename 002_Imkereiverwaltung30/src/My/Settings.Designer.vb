Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "Funktion zum automatischen Speichern von My.Settings"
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
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelectionForeColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("SelectionForeColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("SelectionForeColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Gainsboro"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RowsDefaultCellStyle() As Global.System.Drawing.Color
            Get
                Return CType(Me("RowsDefaultCellStyle"),Global.System.Drawing.Color)
            End Get
            Set
                Me("RowsDefaultCellStyle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LemonChiffon"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlternatingRowsDefaultCellStyle() As Global.System.Drawing.Color
            Get
                Return CType(Me("AlternatingRowsDefaultCellStyle"),Global.System.Drawing.Color)
            End Get
            Set
                Me("AlternatingRowsDefaultCellStyle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("DodgerBlue"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelectionBackColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("SelectionBackColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("SelectionBackColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrinterName() As String
            Get
                Return CType(Me("PrinterName"),String)
            End Get
            Set
                Me("PrinterName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaperSize() As Integer
            Get
                Return CType(Me("PaperSize"),Integer)
            End Get
            Set
                Me("PaperSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumPages() As Integer
            Get
                Return CType(Me("NumPages"),Integer)
            End Get
            Set
                Me("NumPages") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorbelegung_Rasse() As String
            Get
                Return CType(Me("Vorbelegung_Rasse"),String)
            End Get
            Set
                Me("Vorbelegung_Rasse") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorbelegung_Zeichenfarbe() As Short
            Get
                Return CType(Me("Vorbelegung_Zeichenfarbe"),Short)
            End Get
            Set
                Me("Vorbelegung_Zeichenfarbe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorbelegung_Paarung() As Short
            Get
                Return CType(Me("Vorbelegung_Paarung"),Short)
            End Get
            Set
                Me("Vorbelegung_Paarung") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorbelegung_Züchter() As String
            Get
                Return CType(Me("Vorbelegung_Züchter"),String)
            End Get
            Set
                Me("Vorbelegung_Züchter") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorbelegung_Belegstelle() As String
            Get
                Return CType(Me("Vorbelegung_Belegstelle"),String)
            End Get
            Set
                Me("Vorbelegung_Belegstelle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorbelegung_Beutenfarbe() As Integer
            Get
                Return CType(Me("Vorbelegung_Beutenfarbe"),Integer)
            End Get
            Set
                Me("Vorbelegung_Beutenfarbe") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorbelegung_Beutentyp() As String
            Get
                Return CType(Me("Vorbelegung_Beutentyp"),String)
            End Get
            Set
                Me("Vorbelegung_Beutentyp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorbelegung_Wabenmass() As String
            Get
                Return CType(Me("Vorbelegung_Wabenmass"),String)
            End Get
            Set
                Me("Vorbelegung_Wabenmass") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorbelegung_Brutwaben() As String
            Get
                Return CType(Me("Vorbelegung_Brutwaben"),String)
            End Get
            Set
                Me("Vorbelegung_Brutwaben") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorbelegung_Honigwaben() As String
            Get
                Return CType(Me("Vorbelegung_Honigwaben"),String)
            End Get
            Set
                Me("Vorbelegung_Honigwaben") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorbelegung_Beute_Volkstyp() As String
            Get
                Return CType(Me("Vorbelegung_Beute_Volkstyp"),String)
            End Get
            Set
                Me("Vorbelegung_Beute_Volkstyp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorbelegung_Paarungstyp() As String
            Get
                Return CType(Me("Vorbelegung_Paarungstyp"),String)
            End Get
            Set
                Me("Vorbelegung_Paarungstyp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(""),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppImportPath() As String
            Get
                Return CType(Me("AppImportPath"),String)
            End Get
            Set
                Me("AppImportPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(""),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppExportPath() As String
            Get
                Return CType(Me("AppExportPath"),String)
            End Get
            Set
                Me("AppExportPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(""),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Setting() As String
            Get
                Return CType(Me("Setting"),String)
            End Get
            Set
                Me("Setting") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\ImkerDB.mdb"),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)>  _
        Public ReadOnly Property ImkerDBConnectionString() As String
            Get
                Return CType(Me("ImkerDBConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Users\BelneNex1\Documents\Imk"& _ 
            "ereiverwaltung 3.0\Output\Print.mdb"""),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)>  _
        Public ReadOnly Property PrintConnectionString() As String
            Get
                Return CType(Me("PrintConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Users\BelneNex1\Documents\Imk"& _ 
            "ereiverwaltung 3.0\ImkerDB.mdb"""),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString)>  _
        Public ReadOnly Property ImkerDBVerbindungHistorie() As String
            Get
                Return CType(Me("ImkerDBVerbindungHistorie"),String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As My.MySettings
            Get
                Return My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
