Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SMSSettingsTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSSetAPI2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSSettingsTBL.SMSSetAPI2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSSetAPI2' in table 'SMSSettingsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSSettingsTBL.SMSSetAPI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSSetPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSSettingsTBL.SMSSetPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSSetPassword' in table 'SMSSettingsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSSettingsTBL.SMSSetPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSSetAPI3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSSettingsTBL.SMSSetAPI3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSSetAPI3' in table 'SMSSettingsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSSettingsTBL.SMSSetAPI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSSetSMSTxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSSettingsTBL.SMSSetSMSTxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSSetSMSTxt' in table 'SMSSettingsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSSettingsTBL.SMSSetSMSTxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSSetAPI4() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSSettingsTBL.SMSSetAPI4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSSetAPI4' in table 'SMSSettingsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSSettingsTBL.SMSSetAPI4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSSetMobNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSSettingsTBL.SMSSetMobNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSSetMobNo' in table 'SMSSettingsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSSettingsTBL.SMSSetMobNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSSetAPI5() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSSettingsTBL.SMSSetAPI5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSSetAPI5' in table 'SMSSettingsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSSettingsTBL.SMSSetAPI5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSSettCountryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSSettingsTBL.SMSSettCountryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSSettCountryCode' in table 'SMSSettingsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSSettingsTBL.SMSSettCountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSSender() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSSettingsTBL.SMSSenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSSender' in table 'SMSSettingsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSSettingsTBL.SMSSenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSSenderCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSSettingsTBL.SMSSenderCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSSenderCode' in table 'SMSSettingsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSSettingsTBL.SMSSenderCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSSetWebsiteNull() As Boolean
            Return Me.IsNull(Me.tableSMSSettingsTBL.SMSSetWebsiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSSetWebsiteNull()
            Me(Me.tableSMSSettingsTBL.SMSSetWebsiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSSetAPI1Null() As Boolean
            Return Me.IsNull(Me.tableSMSSettingsTBL.SMSSetAPI1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSSetAPI1Null()
            Me(Me.tableSMSSettingsTBL.SMSSetAPI1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSSetUserNameNull() As Boolean
            Return Me.IsNull(Me.tableSMSSettingsTBL.SMSSetUserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSSetUserNameNull()
            Me(Me.tableSMSSettingsTBL.SMSSetUserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSSetAPI2Null() As Boolean
            Return Me.IsNull(Me.tableSMSSettingsTBL.SMSSetAPI2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSSetAPI2Null()
            Me(Me.tableSMSSettingsTBL.SMSSetAPI2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSSetPasswordNull() As Boolean
            Return Me.IsNull(Me.tableSMSSettingsTBL.SMSSetPasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSSetPasswordNull()
            Me(Me.tableSMSSettingsTBL.SMSSetPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSSetAPI3Null() As Boolean
            Return Me.IsNull(Me.tableSMSSettingsTBL.SMSSetAPI3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSSetAPI3Null()
            Me(Me.tableSMSSettingsTBL.SMSSetAPI3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSSetSMSTxtNull() As Boolean
            Return Me.IsNull(Me.tableSMSSettingsTBL.SMSSetSMSTxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSSetSMSTxtNull()
            Me(Me.tableSMSSettingsTBL.SMSSetSMSTxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSSetAPI4Null() As Boolean
            Return Me.IsNull(Me.tableSMSSettingsTBL.SMSSetAPI4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSSetAPI4Null()
            Me(Me.tableSMSSettingsTBL.SMSSetAPI4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSSetMobNoNull() As Boolean
            Return Me.IsNull(Me.tableSMSSettingsTBL.SMSSetMobNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSSetMobNoNull()
            Me(Me.tableSMSSettingsTBL.SMSSetMobNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSSetAPI5Null() As Boolean
            Return Me.IsNull(Me.tableSMSSettingsTBL.SMSSetAPI5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSSetAPI5Null()
            Me(Me.tableSMSSettingsTBL.SMSSetAPI5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSSettCountryCodeNull() As Boolean
            Return Me.IsNull(Me.tableSMSSettingsTBL.SMSSettCountryCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSSettCountryCodeNull()
            Me(Me.tableSMSSettingsTBL.SMSSettCountryCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSSenderNull() As Boolean
            Return Me.IsNull(Me.tableSMSSettingsTBL.SMSSenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSSenderNull()
            Me(Me.tableSMSSettingsTBL.SMSSenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSSenderCodeNull() As Boolean
            Return Me.IsNull(Me.tableSMSSettingsTBL.SMSSenderCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSSenderCodeNull()
            Me(Me.tableSMSSettingsTBL.SMSSenderCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SMSStoreTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableSMSStoreTBL As SMSStoreTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSMSStoreTBL = CType(Me.Table,SMSStoreTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSStrID() As Integer
            Get
                Return CType(Me(Me.tableSMSStoreTBL.SMSStrIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSMSStoreTBL.SMSStrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSStrDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSMSStoreTBL.SMSStrDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSStrDate' in table 'SMSStoreTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSStoreTBL.SMSStrDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSStrUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSStoreTBL.SMSStrUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSStrUser' in table 'SMSStoreTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSStoreTBL.SMSStrUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSStrBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSStoreTBL.SMSStrBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSStrBranch' in table 'SMSStoreTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSStoreTBL.SMSStrBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSStrCompany() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSStoreTBL.SMSStrCompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSStrCompany' in table 'SMSStoreTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSStoreTBL.SMSStrCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSStrVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSStoreTBL.SMSStrVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSStrVoucher' in table 'SMSStoreTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSStoreTBL.SMSStrVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSStrMobno() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSStoreTBL.SMSStrMobnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSStrMobno' in table 'SMSStoreTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSStoreTBL.SMSStrMobnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSStrToName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSStoreTBL.SMSStrToNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSStrToName' in table 'SMSStoreTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSStoreTBL.SMSStrToNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SMSStrSMSTxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSMSStoreTBL.SMSStrSMSTxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMSStrSMSTxt' in table 'SMSStoreTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSMSStoreTBL.SMSStrSMSTxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSStrDateNull() As Boolean
            Return Me.IsNull(Me.tableSMSStoreTBL.SMSStrDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSStrDateNull()
            Me(Me.tableSMSStoreTBL.SMSStrDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSStrUserNull() As Boolean
            Return Me.IsNull(Me.tableSMSStoreTBL.SMSStrUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSStrUserNull()
            Me(Me.tableSMSStoreTBL.SMSStrUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSStrBranchNull() As Boolean
            Return Me.IsNull(Me.tableSMSStoreTBL.SMSStrBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSStrBranchNull()
            Me(Me.tableSMSStoreTBL.SMSStrBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSStrCompanyNull() As Boolean
            Return Me.IsNull(Me.tableSMSStoreTBL.SMSStrCompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSStrCompanyNull()
            Me(Me.tableSMSStoreTBL.SMSStrCompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSStrVoucherNull() As Boolean
            Return Me.IsNull(Me.tableSMSStoreTBL.SMSStrVoucherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSStrVoucherNull()
            Me(Me.tableSMSStoreTBL.SMSStrVoucherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSStrMobnoNull() As Boolean
            Return Me.IsNull(Me.tableSMSStoreTBL.SMSStrMobnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSStrMobnoNull()
            Me(Me.tableSMSStoreTBL.SMSStrMobnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSMSStrToNameNull() As Boolean
            Return Me.IsNull(Me.tableSMSStoreTBL.SMSStrToNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSMSStrToNameNull()
            Me(Me.tableSMSStoreTBL.SMSStrToNameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
