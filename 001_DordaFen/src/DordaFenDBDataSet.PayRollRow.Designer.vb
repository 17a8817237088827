Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PayRollRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EmpID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayRoll.EmpIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpID' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.EmpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EmpFingerID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayRoll.EmpFingerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpFingerID' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.EmpFingerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EmpRetinaID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayRoll.EmpRetinaIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpRetinaID' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.EmpRetinaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EmpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePayRoll.EmpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpDate' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.EmpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EmpCheckIN() As System.TimeSpan
            Get
                Try 
                    Dim ___XSDVariable As Object
                    ___XSDVariable = CType(Me(Me.tablePayRoll.EmpCheckINColumn),Object)
                    If (___XSDVariable Is Nothing) Then
                        Dim ___XSDVariableTmp As System.TimeSpan
                        ___XSDVariableTmp = New System.TimeSpan
                        Return ___XSDVariableTmp
                    Else
                        Return CType(___XSDVariable,System.TimeSpan)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpCheckIN' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.EmpCheckINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property EmpCheckOut() As System.TimeSpan
            Get
                Try 
                    Dim ___XSDVariable As Object
                    ___XSDVariable = CType(Me(Me.tablePayRoll.EmpCheckOutColumn),Object)
                    If (___XSDVariable Is Nothing) Then
                        Dim ___XSDVariableTmp As System.TimeSpan
                        ___XSDVariableTmp = New System.TimeSpan
                        Return ___XSDVariableTmp
                    Else
                        Return CType(___XSDVariable,System.TimeSpan)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpCheckOut' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.EmpCheckOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DutyTimeStart() As System.TimeSpan
            Get
                Try 
                    Dim ___XSDVariable As Object
                    ___XSDVariable = CType(Me(Me.tablePayRoll.DutyTimeStartColumn),Object)
                    If (___XSDVariable Is Nothing) Then
                        Dim ___XSDVariableTmp As System.TimeSpan
                        ___XSDVariableTmp = New System.TimeSpan
                        Return ___XSDVariableTmp
                    Else
                        Return CType(___XSDVariable,System.TimeSpan)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DutyTimeStart' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.DutyTimeStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DutyTimeEnd() As System.TimeSpan
            Get
                Try 
                    Dim ___XSDVariable As Object
                    ___XSDVariable = CType(Me(Me.tablePayRoll.DutyTimeEndColumn),Object)
                    If (___XSDVariable Is Nothing) Then
                        Dim ___XSDVariableTmp As System.TimeSpan
                        ___XSDVariableTmp = New System.TimeSpan
                        Return ___XSDVariableTmp
                    Else
                        Return CType(___XSDVariable,System.TimeSpan)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DutyTimeEnd' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.DutyTimeEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DutyTime() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayRoll.DutyTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DutyTime' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.DutyTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property SalaryAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePayRoll.SalaryAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalaryAmt' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.SalaryAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OverTimeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePayRoll.OverTimeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverTimeAmt' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.OverTimeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DiductionLate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePayRoll.DiductionLateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiductionLate' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.DiductionLateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property DiductionOff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePayRoll.DiductionOffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiductionOff' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.DiductionOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property OffDay() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayRoll.OffDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OffDay' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.OffDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property VocationDateFrm() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePayRoll.VocationDateFrmColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VocationDateFrm' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.VocationDateFrmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property VocationDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePayRoll.VocationDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VocationDateTo' in table 'PayRoll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePayRoll.VocationDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsEmpNameNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.EmpNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetEmpNameNull()
            Me(Me.tablePayRoll.EmpNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsEmpIDNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.EmpIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetEmpIDNull()
            Me(Me.tablePayRoll.EmpIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsEmpFingerIDNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.EmpFingerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetEmpFingerIDNull()
            Me(Me.tablePayRoll.EmpFingerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsEmpRetinaIDNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.EmpRetinaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetEmpRetinaIDNull()
            Me(Me.tablePayRoll.EmpRetinaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsEmpDateNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.EmpDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetEmpDateNull()
            Me(Me.tablePayRoll.EmpDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsEmpCheckINNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.EmpCheckINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetEmpCheckINNull()
            Me(Me.tablePayRoll.EmpCheckINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsEmpCheckOutNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.EmpCheckOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetEmpCheckOutNull()
            Me(Me.tablePayRoll.EmpCheckOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsDutyTimeStartNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.DutyTimeStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetDutyTimeStartNull()
            Me(Me.tablePayRoll.DutyTimeStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsDutyTimeEndNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.DutyTimeEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetDutyTimeEndNull()
            Me(Me.tablePayRoll.DutyTimeEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsDutyTimeNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.DutyTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetDutyTimeNull()
            Me(Me.tablePayRoll.DutyTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsSalaryAmtNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.SalaryAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetSalaryAmtNull()
            Me(Me.tablePayRoll.SalaryAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsOverTimeAmtNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.OverTimeAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetOverTimeAmtNull()
            Me(Me.tablePayRoll.OverTimeAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsDiductionLateNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.DiductionLateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetDiductionLateNull()
            Me(Me.tablePayRoll.DiductionLateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsDiductionOffNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.DiductionOffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetDiductionOffNull()
            Me(Me.tablePayRoll.DiductionOffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsOffDayNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.OffDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetOffDayNull()
            Me(Me.tablePayRoll.OffDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsVocationDateFrmNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.VocationDateFrmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetVocationDateFrmNull()
            Me(Me.tablePayRoll.VocationDateFrmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsVocationDateToNull() As Boolean
            Return Me.IsNull(Me.tablePayRoll.VocationDateToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetVocationDateToNull()
            Me(Me.tablePayRoll.VocationDateToColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ProjectHeadRow
        Inherits Global.System.Data.DataRow
        
        Private tableProjectHead As ProjectHeadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProjectHead = CType(Me.Table,ProjectHeadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property JobID() As Integer
            Get
                Return CType(Me(Me.tableProjectHead.JobIDColumn),Integer)
            End Get
            Set
                Me(Me.tableProjectHead.JobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectDescription' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectCustomer() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectCustomerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCustomer' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectCustomerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectCustomerAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectCustomerAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCustomerAddress' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectCustomerAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectCustomerMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectCustomerMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectCustomerMobile' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectCustomerMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property ProjectLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableProjectHead.ProjectLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectLocation' in table 'ProjectHead' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProjectHead.ProjectLocationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
