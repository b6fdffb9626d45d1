Option Strict Off
Option Explicit On

Partial Public Class BRAVONODataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StartupRow
        Inherits Global.System.Data.DataRow
        
        Private tableStartup As StartupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStartup = CType(Me.Table,StartupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Startup() As String
            Get
                Return CType(Me(Me.tableStartup.ID_StartupColumn),String)
            End Get
            Set
                Me(Me.tableStartup.ID_StartupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Profile() As String
            Get
                Return CType(Me(Me.tableStartup.ID_ProfileColumn),String)
            End Get
            Set
                Me(Me.tableStartup.ID_ProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Startup_ID() As Integer
            Get
                Return CType(Me(Me.tableStartup.Startup_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableStartup.Startup_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Startup_Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableStartup.Startup_LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Startup_Location' in table 'Startup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStartup.Startup_LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Startup_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableStartup.Startup_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Startup_Name' in table 'Startup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStartup.Startup_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Startup_Path() As String
            Get
                Try 
                    Return CType(Me(Me.tableStartup.Startup_PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Startup_Path' in table 'Startup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStartup.Startup_PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfilesRow() As ProfilesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Profiles_Startup")),ProfilesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Profiles_Startup"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStartup_LocationNull() As Boolean
            Return Me.IsNull(Me.tableStartup.Startup_LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStartup_LocationNull()
            Me(Me.tableStartup.Startup_LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStartup_NameNull() As Boolean
            Return Me.IsNull(Me.tableStartup.Startup_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStartup_NameNull()
            Me(Me.tableStartup.Startup_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStartup_PathNull() As Boolean
            Return Me.IsNull(Me.tableStartup.Startup_PathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStartup_PathNull()
            Me(Me.tableStartup.Startup_PathColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EmailRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmail As EmailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmail = CType(Me.Table,EmailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Email() As String
            Get
                Return CType(Me(Me.tableEmail.ID_EmailColumn),String)
            End Get
            Set
                Me(Me.tableEmail.ID_EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Profile() As String
            Get
                Return CType(Me(Me.tableEmail.ID_ProfileColumn),String)
            End Get
            Set
                Me(Me.tableEmail.ID_ProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email_ID() As Integer
            Get
                Return CType(Me(Me.tableEmail.Email_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableEmail.Email_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email_ProfileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmail.Email_ProfileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_ProfileName' in table 'Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmail.Email_ProfileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email_PST_Path() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmail.Email_PST_PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_PST_Path' in table 'Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmail.Email_PST_PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email_PST_Size() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEmail.Email_PST_SizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_PST_Size' in table 'Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmail.Email_PST_SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email_CachedMode() As Boolean
            Get
                Return CType(Me(Me.tableEmail.Email_CachedModeColumn),Boolean)
            End Get
            Set
                Me(Me.tableEmail.Email_CachedModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email_ExchangeServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmail.Email_ExchangeServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_ExchangeServer' in table 'Email' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmail.Email_ExchangeServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfilesRow() As ProfilesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Profiles_Email")),ProfilesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Profiles_Email"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmail_ProfileNameNull() As Boolean
            Return Me.IsNull(Me.tableEmail.Email_ProfileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmail_ProfileNameNull()
            Me(Me.tableEmail.Email_ProfileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmail_PST_PathNull() As Boolean
            Return Me.IsNull(Me.tableEmail.Email_PST_PathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmail_PST_PathNull()
            Me(Me.tableEmail.Email_PST_PathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmail_PST_SizeNull() As Boolean
            Return Me.IsNull(Me.tableEmail.Email_PST_SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmail_PST_SizeNull()
            Me(Me.tableEmail.Email_PST_SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmail_ExchangeServerNull() As Boolean
            Return Me.IsNull(Me.tableEmail.Email_ExchangeServerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmail_ExchangeServerNull()
            Me(Me.tableEmail.Email_ExchangeServerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MappedRow
        Inherits Global.System.Data.DataRow
        
        Private tableMapped As MappedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMapped = CType(Me.Table,MappedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Mapped() As String
            Get
                Return CType(Me(Me.tableMapped.ID_MappedColumn),String)
            End Get
            Set
                Me(Me.tableMapped.ID_MappedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Profile() As String
            Get
                Return CType(Me(Me.tableMapped.ID_ProfileColumn),String)
            End Get
            Set
                Me(Me.tableMapped.ID_ProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mapped() As String
            Get
                Return CType(Me(Me.tableMapped.MappedColumn),String)
            End Get
            Set
                Me(Me.tableMapped.MappedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mapped_Path() As String
            Get
                Try 
                    Return CType(Me(Me.tableMapped.Mapped_PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mapped_Path' in table 'Mapped' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMapped.Mapped_PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mapped_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableMapped.Mapped_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mapped_Type' in table 'Mapped' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMapped.Mapped_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mapped_Provider() As String
            Get
                Try 
                    Return CType(Me(Me.tableMapped.Mapped_ProviderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mapped_Provider' in table 'Mapped' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMapped.Mapped_ProviderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfilesRow() As ProfilesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Profiles_Mapped1")),ProfilesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Profiles_Mapped1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMapped_PathNull() As Boolean
            Return Me.IsNull(Me.tableMapped.Mapped_PathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMapped_PathNull()
            Me(Me.tableMapped.Mapped_PathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMapped_TypeNull() As Boolean
            Return Me.IsNull(Me.tableMapped.Mapped_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMapped_TypeNull()
            Me(Me.tableMapped.Mapped_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMapped_ProviderNull() As Boolean
            Return Me.IsNull(Me.tableMapped.Mapped_ProviderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMapped_ProviderNull()
            Me(Me.tableMapped.Mapped_ProviderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DesktopRow
        Inherits Global.System.Data.DataRow
        
        Private tableDesktop As DesktopDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDesktop = CType(Me.Table,DesktopDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Desktop() As String
            Get
                Return CType(Me(Me.tableDesktop.ID_DesktopColumn),String)
            End Get
            Set
                Me(Me.tableDesktop.ID_DesktopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Profile() As String
            Get
                Return CType(Me(Me.tableDesktop.ID_ProfileColumn),String)
            End Get
            Set
                Me(Me.tableDesktop.ID_ProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Desktop_Wallpaper() As String
            Get
                Try 
                    Return CType(Me(Me.tableDesktop.Desktop_WallpaperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desktop_Wallpaper' in table 'Desktop' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDesktop.Desktop_WallpaperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Desktop_ScreenSaver() As String
            Get
                Try 
                    Return CType(Me(Me.tableDesktop.Desktop_ScreenSaverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desktop_ScreenSaver' in table 'Desktop' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDesktop.Desktop_ScreenSaverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Desktop_SS_Active() As Boolean
            Get
                Return CType(Me(Me.tableDesktop.Desktop_SS_ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableDesktop.Desktop_SS_ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Desktop_SS_Timeout() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDesktop.Desktop_SS_TimeoutColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desktop_SS_Timeout' in table 'Desktop' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDesktop.Desktop_SS_TimeoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Desktop_SS_IsSecure() As Boolean
            Get
                Return CType(Me(Me.tableDesktop.Desktop_SS_IsSecureColumn),Boolean)
            End Get
            Set
                Me(Me.tableDesktop.Desktop_SS_IsSecureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProfilesRow() As ProfilesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Profiles_Desktop")),ProfilesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Profiles_Desktop"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDesktop_WallpaperNull() As Boolean
            Return Me.IsNull(Me.tableDesktop.Desktop_WallpaperColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDesktop_WallpaperNull()
            Me(Me.tableDesktop.Desktop_WallpaperColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDesktop_ScreenSaverNull() As Boolean
            Return Me.IsNull(Me.tableDesktop.Desktop_ScreenSaverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDesktop_ScreenSaverNull()
            Me(Me.tableDesktop.Desktop_ScreenSaverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDesktop_SS_TimeoutNull() As Boolean
            Return Me.IsNull(Me.tableDesktop.Desktop_SS_TimeoutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDesktop_SS_TimeoutNull()
            Me(Me.tableDesktop.Desktop_SS_TimeoutColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
