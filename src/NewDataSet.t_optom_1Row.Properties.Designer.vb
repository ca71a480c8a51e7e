Option Strict Off
Option Explicit On

Partial Public Class NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class t_opticalRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsyncNull()
            Me(Me.tablet_optical.syncColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class t_optom_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablet_optom_1 As t_optom_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablet_optom_1 = CType(Me.Table,t_optom_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optom_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.optom_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optom_date' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.optom_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optomiest_id() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.optomiest_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optomiest_id' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.optomiest_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optomiest_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.optomiest_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optomiest_name' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.optomiest_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property serial() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.serialColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serial' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.serialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mrd_no() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.mrd_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mrd_no' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.mrd_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patient_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.patient_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'patient_name' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.patient_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property in_time() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.in_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'in_time' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.in_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property type_of_complain() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.type_of_complainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type_of_complain' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.type_of_complainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property past_history() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.past_historyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'past_history' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.past_historyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_sys_med() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.c_sys_medColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_sys_med' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.c_sys_medColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c_oph_med() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.c_oph_medColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_oph_med' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.c_oph_medColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property allergy() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.allergyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'allergy' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.allergyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property external_exm() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.external_exmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'external_exm' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.external_exmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pf_od() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.pf_odColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pf_od' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.pf_odColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pf_os() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.pf_osColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pf_os' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.pf_osColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ocular_muscle() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.ocular_muscleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ocular_muscle' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.ocular_muscleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property distant_direct_oph_od() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.distant_direct_oph_odColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'distant_direct_oph_od' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.distant_direct_oph_odColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property distant_direct_oph_os() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.distant_direct_oph_osColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'distant_direct_oph_os' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.distant_direct_oph_osColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property abnormal_head_posture() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.abnormal_head_postureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'abnormal_head_posture' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.abnormal_head_postureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nct_od() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.nct_odColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nct_od' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.nct_odColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nct_os() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.nct_osColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nct_os' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.nct_osColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property at_od() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.at_odColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'at_od' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.at_odColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property at_os() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.at_osColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'at_os' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.at_osColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property duct_od() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.duct_odColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duct_od' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.duct_odColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property duct_os() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.duct_osColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duct_os' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.duct_osColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property reguration_r() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.reguration_rColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reguration_r' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.reguration_rColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property reguration_l() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.reguration_lColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reguration_l' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.reguration_lColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property field_testing_od() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.field_testing_odColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'field_testing_od' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.field_testing_odColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property field_testing_os() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.field_testing_osColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'field_testing_os' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.field_testing_osColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_unaided() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.re_unaidedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 're_unaided' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.re_unaidedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property le_unaided() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.le_unaidedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'le_unaided' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.le_unaidedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_glass() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.re_glassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 're_glass' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.re_glassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property le_glass() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.le_glassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'le_glass' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.le_glassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_pinhole() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.re_pinholeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 're_pinhole' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.re_pinholeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property le_pinhole() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.le_pinholeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'le_pinhole' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.le_pinholeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property co() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.coColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'co' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.coColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property examination() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.examinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'examination' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.examinationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
