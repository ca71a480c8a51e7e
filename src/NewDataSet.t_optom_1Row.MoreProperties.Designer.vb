Partial Public Class NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class t_optom_1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ant_segment() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.ant_segmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ant_segment' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.ant_segmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eom() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.eomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eom' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.eomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property coverage() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.coverageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coverage' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.coverageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_nct() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.re_nctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 're_nct' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.re_nctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property le_nct() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.le_nctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'le_nct' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.le_nctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_at() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.re_atColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 're_at' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.re_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property le_at() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.le_atColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'le_at' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.le_atColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_st() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.re_stColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 're_st' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.re_stColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property le_st() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.le_stColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'le_st' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.le_stColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_dsph() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.re_dsphColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 're_dsph' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.re_dsphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property le_dsph() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.le_dsphColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'le_dsph' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.le_dsphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_dcyl() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.re_dcylColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 're_dcyl' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.re_dcylColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property le_dcyl() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.le_dcylColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'le_dcyl' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.le_dcylColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_axis() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.re_axisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 're_axis' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.re_axisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property le_axis() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.le_axisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'le_axis' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.le_axisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_vn() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.re_vnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 're_vn' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.re_vnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property le_vn() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.le_vnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'le_vn' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.le_vnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_prism() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.re_prismColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 're_prism' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.re_prismColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property le_prism() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.le_prismColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'le_prism' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.le_prismColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_add() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.re_addColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 're_add' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.re_addColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property le_add() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.le_addColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'le_add' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.le_addColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_nv() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.re_nvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 're_nv' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.re_nvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property le_nv() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.le_nvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'le_nv' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.le_nvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_pd() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.re_pdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 're_pd' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.re_pdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property le_pd() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.le_pdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'le_pd' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.le_pdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_re_dsph() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.p_re_dsphColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_re_dsph' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.p_re_dsphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_le_dsph() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.p_le_dsphColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_le_dsph' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.p_le_dsphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_re_dcyl() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.p_re_dcylColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_re_dcyl' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.p_re_dcylColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_le_dcyl() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.p_le_dcylColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_le_dcyl' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.p_le_dcylColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_re_axis() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.p_re_axisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_re_axis' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.p_re_axisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_le_axis() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.p_le_axisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_le_axis' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.p_le_axisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_re_vn() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.p_re_vnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_re_vn' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.p_re_vnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_le_vn() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.p_le_vnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_le_vn' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.p_le_vnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_re_prism() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.p_re_prismColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_re_prism' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.p_re_prismColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_le_prism() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.p_le_prismColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_le_prism' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.p_le_prismColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_re_add() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.p_re_addColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_re_add' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.p_re_addColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_le_add() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.p_le_addColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_le_add' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.p_le_addColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_re_nv() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.p_re_nvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_re_nv' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.p_re_nvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property p_le_nv() As String
            Get
                Try 
                    Return CType(Me(Me.tablet_optom_1.p_le_nvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_le_nv' in table 't_optom_1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablet_optom_1.p_le_nvColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
