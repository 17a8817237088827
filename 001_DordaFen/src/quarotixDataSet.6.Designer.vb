Option Strict Off
Option Explicit On

Partial Public Class quarotixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RegData2018Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegSysID() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegSysIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegSysID' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegSysIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCDKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCDKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCDKey' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCDKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegRegDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegRegDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegRegDate' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegRegDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegEmail' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegSoftName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegSoftNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegSoftName' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegSoftNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegSoftType() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegSoftTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegSoftType' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegSoftTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegBusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegBusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegBusinessName' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegBusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegBusinessAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegBusinessAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegBusinessAddress' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegBusinessAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCountry' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegPhone' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegMobile' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegWebSite() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegWebSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegWebSite' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegWebSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegLastLoginDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegLastLoginDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegLastLoginDate' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegLastLoginDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegTotalUseCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegTotalUseCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegTotalUseCount' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegTotalUseCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegTotalLogins() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegTotalLoginsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegTotalLogins' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegTotalLoginsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegOnlineExpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegOnlineExpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegOnlineExpDate' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegOnlineExpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegOfflineExpCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegOfflineExpCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegOfflineExpCount' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegOfflineExpCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegPermission() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegPermissionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegPermission' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegPermissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegPersonnelMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegPersonnelMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegPersonnelMsg' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegPersonnelMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegPublicMst() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegPublicMstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegPublicMst' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegPublicMstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCust1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCust1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCust1' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCust1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCust2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCust2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCust2' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCust2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCust3() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCust3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCust3' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCust3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCust4() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCust4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCust4' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCust4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCust5() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCust5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCust5' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCust5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCust6() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCust6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCust6' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCust6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCust7() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCust7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCust7' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCust7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCust8() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCust8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCust8' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCust8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCust9() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCust9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCust9' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCust9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCust10() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCust10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCust10' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCust10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCusD1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCusD1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCusD1' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCusD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCusD2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCusD2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCusD2' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCusD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCusD3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCusD3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCusD3' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCusD3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCusD4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCusD4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCusD4' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCusD4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegCusD5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegData2018.RegCusD5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegCusD5' in table 'RegData2018' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegData2018.RegCusD5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRegSysIDNull() As Boolean
            Return Me.IsNull(Me.tableRegData2018.RegSysIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRegSysIDNull()
            Me(Me.tableRegData2018.RegSysIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRegCDKeyNull() As Boolean
            Return Me.IsNull(Me.tableRegData2018.RegCDKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRegCDKeyNull()
            Me(Me.tableRegData2018.RegCDKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRegRegDateNull() As Boolean
            Return Me.IsNull(Me.tableRegData2018.RegRegDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRegRegDateNull()
            Me(Me.tableRegData2018.RegRegDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRegEmailNull() As Boolean
            Return Me.IsNull(Me.tableRegData2018.RegEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRegEmailNull()
            Me(Me.tableRegData2018.RegEmailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
