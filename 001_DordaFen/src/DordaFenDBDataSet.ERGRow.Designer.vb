Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DBverTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property UpdatingNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDBverTBL.UpdatingNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpdatingNumber' in table 'DBverTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDBverTBL.UpdatingNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsDBVerNull() As Boolean
            Return Me.IsNull(Me.tableDBverTBL.DBVerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetDBVerNull()
            Me(Me.tableDBverTBL.DBVerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsDBLastUpdNull() As Boolean
            Return Me.IsNull(Me.tableDBverTBL.DBLastUpdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetDBLastUpdNull()
            Me(Me.tableDBverTBL.DBLastUpdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsDBUpdStatusNull() As Boolean
            Return Me.IsNull(Me.tableDBverTBL.DBUpdStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetDBUpdStatusNull()
            Me(Me.tableDBverTBL.DBUpdStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsUpdatingNumberNull() As Boolean
            Return Me.IsNull(Me.tableDBverTBL.UpdatingNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetUpdatingNumberNull()
            Me(Me.tableDBverTBL.UpdatingNumberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ERGRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableERG = CType(Me.Table,ERGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgID() As Integer
            Get
                Return CType(Me(Me.tableERG.SysErgIDColumn),Integer)
            End Get
            Set
                Me(Me.tableERG.SysErgIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgSysID() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgSysIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgSysID' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgSysIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgRegKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgRegKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgRegKey' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgRegKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgRegDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgRegDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgRegDate' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgRegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgEmail' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgSoftwareName() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgSoftwareNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgSoftwareName' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgSoftwareNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgSoftwareType() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgSoftwareTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgSoftwareType' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgSoftwareTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgBusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgBusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgBusinessName' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgBusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgBusinessAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgBusinessAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgBusinessAddress' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgBusinessAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgCountry' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgPhone' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgMobile' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgWebsite() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgWebsiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgWebsite' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgWebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgLastLogingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgLastLogingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgLastLogingDate' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgLastLogingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgTotalUseCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgTotalUseCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgTotalUseCount' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgTotalUseCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgTotalLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgTotalLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgTotalLogin' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgTotalLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgPermission() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgPermissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgPermission' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgPermissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgPersonnelMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgPersonnelMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgPersonnelMsg' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgPersonnelMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgPublicMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgPublicMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgPublicMsg' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgPublicMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgServerConnectionCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgServerConnectionCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgServerConnectionCount' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgServerConnectionCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgExpDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgExpDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgExpDt' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgExpDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgExpCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgExpCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgExpCount' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgExpCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgSerCon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgSerConColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgSerCon' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgSerConColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgWarnSeconds() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgWarnSecondsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgWarnSeconds' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgWarnSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgDistSeconds() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgDistSecondsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgDistSeconds' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgDistSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SysErgNorranix() As String
            Get
                Try 
                    Return CType(Me(Me.tableERG.SysErgNorranixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysErgNorranix' in table 'ERG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableERG.SysErgNorranixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSysErgSysIDNull() As Boolean
            Return Me.IsNull(Me.tableERG.SysErgSysIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSysErgSysIDNull()
            Me(Me.tableERG.SysErgSysIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSysErgRegKeyNull() As Boolean
            Return Me.IsNull(Me.tableERG.SysErgRegKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSysErgRegKeyNull()
            Me(Me.tableERG.SysErgRegKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSysErgRegDateNull() As Boolean
            Return Me.IsNull(Me.tableERG.SysErgRegDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSysErgRegDateNull()
            Me(Me.tableERG.SysErgRegDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSysErgEmailNull() As Boolean
            Return Me.IsNull(Me.tableERG.SysErgEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSysErgEmailNull()
            Me(Me.tableERG.SysErgEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSysErgSoftwareNameNull() As Boolean
            Return Me.IsNull(Me.tableERG.SysErgSoftwareNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSysErgSoftwareNameNull()
            Me(Me.tableERG.SysErgSoftwareNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSysErgSoftwareTypeNull() As Boolean
            Return Me.IsNull(Me.tableERG.SysErgSoftwareTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSysErgSoftwareTypeNull()
            Me(Me.tableERG.SysErgSoftwareTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSysErgBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tableERG.SysErgBusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSysErgBusinessNameNull()
            Me(Me.tableERG.SysErgBusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSysErgBusinessAddressNull() As Boolean
            Return Me.IsNull(Me.tableERG.SysErgBusinessAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSysErgBusinessAddressNull()
            Me(Me.tableERG.SysErgBusinessAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSysErgCountryNull() As Boolean
            Return Me.IsNull(Me.tableERG.SysErgCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSysErgCountryNull()
            Me(Me.tableERG.SysErgCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
