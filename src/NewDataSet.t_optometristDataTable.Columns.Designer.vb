Partial Public Class NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class t_optometristDataTable
        Inherits Global.System.Data.TypedTableBase(Of t_optometristRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property complain_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomplain_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property other_complainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnother_complain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property examinationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexamination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ant_segmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnant_segment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property coverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoverage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property re_dsphColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnre_dsph
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property re_dcylColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnre_dcyl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property re_axisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnre_axis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property re_visionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnre_vision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property le_dsphColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnle_dsph
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property le_dcylColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnle_dcyl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property le_axisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnle_axis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property le_visionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnle_vision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property re_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnre_add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property le_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnle_add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property re_pdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnre_pd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property le_pdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnle_pd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property npdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnpd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tnlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntnl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property syrrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsyrr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property syrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsyrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dilateRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndilateR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dilateLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndilateL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property re_nctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnre_nct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property le_nctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnle_nct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property re_atColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnre_at
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property le_atColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnle_at
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property re_stColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnre_st
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property le_stColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnle_st
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property past_historyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpast_history
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property remarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnremarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property syncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsync
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As t_optometristRow
            Get
                Return CType(Me.Rows(index),t_optometristRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addt_optometristRow(ByVal row As t_optometristRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addt_optometristRow(ByVal id As Integer, ByVal mrd_no As String, ByVal opt_date As Date, ByVal in_time As String, ByVal optometrist_id As String, ByVal optometrist_name As String, ByVal re_unaided As String, ByVal le_unaided As String, ByVal re_glass As String, ByVal le_glass As String, ByVal re_pinhole As String, ByVal le_pinhole As String, ByVal co As String, ByVal complain_type As String, ByVal other_complain As String, ByVal examination As String, ByVal ant_segment As String, ByVal eom As String, ByVal coverage As String, ByVal re_dsph As String, ByVal re_dcyl As String, ByVal re_axis As String, ByVal re_vision As String, ByVal le_dsph As String, ByVal le_dcyl As String, ByVal le_axis As String, ByVal le_vision As String, ByVal re_add As String, ByVal le_add As String, ByVal re_pd As String, ByVal le_pd As String, ByVal npd As String, ByVal tnr As String, ByVal tnl As String, ByVal syrr As String, ByVal syrl As String, ByVal us As String, ByVal dilateR As String, ByVal dilateL As String, ByVal re_nct As String, ByVal le_nct As String, ByVal re_at As String, ByVal le_at As String, ByVal re_st As String, ByVal le_st As String, ByVal bp As String, ByVal past_history As String, ByVal remarks As String, ByVal sync As Integer) As t_optometristRow
            Dim t_optometristRowWithValues As t_optometristRow = CType(Me.NewRow,t_optometristRow)
            Dim columnValuesArray() As Object = New Object() {id, mrd_no, opt_date, in_time, optometrist_id, optometrist_name, re_unaided, le_unaided, re_glass, le_glass, re_pinhole, le_pinhole, co, complain_type, other_complain, examination, ant_segment, eom, coverage, re_dsph, re_dcyl, re_axis, re_vision, le_dsph, le_dcyl, le_axis, le_vision, re_add, le_add, re_pd, le_pd, npd, tnr, tnl, syrr, syrl, us, dilateR, dilateL, re_nct, le_nct, re_at, le_at, re_st, le_st, bp, past_history, remarks, sync}
            t_optometristRowWithValues.ItemArray = columnValuesArray
            Me.Rows.Add(t_optometristRowWithValues)
            Return t_optometristRowWithValues
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As t_optometristDataTable = CType(MyBase.Clone,t_optometristDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New t_optometristDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnmrd_no = MyBase.Columns("mrd_no")
            Me.columnopt_date = MyBase.Columns("opt_date")
            Me.columnin_time = MyBase.Columns("in_time")
            Me.columnoptometrist_id = MyBase.Columns("optometrist_id")
            Me.columnoptometrist_name = MyBase.Columns("optometrist_name")
            Me.columnre_unaided = MyBase.Columns("re_unaided")
            Me.columnle_unaided = MyBase.Columns("le_unaided")
            Me.columnre_glass = MyBase.Columns("re_glass")
            Me.columnle_glass = MyBase.Columns("le_glass")
            Me.columnre_pinhole = MyBase.Columns("re_pinhole")
            Me.columnle_pinhole = MyBase.Columns("le_pinhole")
            Me.columnco = MyBase.Columns("co")
            Me.columncomplain_type = MyBase.Columns("complain_type")
            Me.columnother_complain = MyBase.Columns("other_complain")
            Me.columnexamination = MyBase.Columns("examination")
            Me.columnant_segment = MyBase.Columns("ant_segment")
            Me.columneom = MyBase.Columns("eom")
            Me.columncoverage = MyBase.Columns("coverage")
            Me.columnre_dsph = MyBase.Columns("re_dsph")
            Me.columnre_dcyl = MyBase.Columns("re_dcyl")
            Me.columnre_axis = MyBase.Columns("re_axis")
            Me.columnre_vision = MyBase.Columns("re_vision")
            Me.columnle_dsph = MyBase.Columns("le_dsph")
            Me.columnle_dcyl = MyBase.Columns("le_dcyl")
            Me.columnle_axis = MyBase.Columns("le_axis")
            Me.columnle_vision = MyBase.Columns("le_vision")
            Me.columnre_add = MyBase.Columns("re_add")
            Me.columnle_add = MyBase.Columns("le_add")
            Me.columnre_pd = MyBase.Columns("re_pd")
            Me.columnle_pd = MyBase.Columns("le_pd")
            Me.columnnpd = MyBase.Columns("npd")
            Me.columntnr = MyBase.Columns("tnr")
            Me.columntnl = MyBase.Columns("tnl")
            Me.columnsyrr = MyBase.Columns("syrr")
            Me.columnsyrl = MyBase.Columns("syrl")
            Me.columnus = MyBase.Columns("us")
            Me.columndilateR = MyBase.Columns("dilateR")
            Me.columndilateL = MyBase.Columns("dilateL")
            Me.columnre_nct = MyBase.Columns("re_nct")
            Me.columnle_nct = MyBase.Columns("le_nct")
            Me.columnre_at = MyBase.Columns("re_at")
            Me.columnle_at = MyBase.Columns("le_at")
            Me.columnre_st = MyBase.Columns("re_st")
            Me.columnle_st = MyBase.Columns("le_st")
            Me.columnbp = MyBase.Columns("bp")
            Me.columnpast_history = MyBase.Columns("past_history")
            Me.columnremarks = MyBase.Columns("remarks")
            Me.columnsync = MyBase.Columns("sync")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnmrd_no = New Global.System.Data.DataColumn("mrd_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmrd_no)
            Me.columnopt_date = New Global.System.Data.DataColumn("opt_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopt_date)
            Me.columnin_time = New Global.System.Data.DataColumn("in_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnin_time)
            Me.columnoptometrist_id = New Global.System.Data.DataColumn("optometrist_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptometrist_id)
            Me.columnoptometrist_name = New Global.System.Data.DataColumn("optometrist_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptometrist_name)
            Me.columnre_unaided = New Global.System.Data.DataColumn("re_unaided", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_unaided)
            Me.columnle_unaided = New Global.System.Data.DataColumn("le_unaided", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_unaided)
            Me.columnre_glass = New Global.System.Data.DataColumn("re_glass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_glass)
            Me.columnle_glass = New Global.System.Data.DataColumn("le_glass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_glass)
            Me.columnre_pinhole = New Global.System.Data.DataColumn("re_pinhole", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_pinhole)
            Me.columnle_pinhole = New Global.System.Data.DataColumn("le_pinhole", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_pinhole)
            Me.columnco = New Global.System.Data.DataColumn("co", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnco)
            Me.columncomplain_type = New Global.System.Data.DataColumn("complain_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomplain_type)
            Me.columnother_complain = New Global.System.Data.DataColumn("other_complain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother_complain)
            Me.columnexamination = New Global.System.Data.DataColumn("examination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexamination)
            Me.columnant_segment = New Global.System.Data.DataColumn("ant_segment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnant_segment)
            Me.columneom = New Global.System.Data.DataColumn("eom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneom)
            Me.columncoverage = New Global.System.Data.DataColumn("coverage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoverage)
            Me.columnre_dsph = New Global.System.Data.DataColumn("re_dsph", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_dsph)
            Me.columnre_dcyl = New Global.System.Data.DataColumn("re_dcyl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_dcyl)
            Me.columnre_axis = New Global.System.Data.DataColumn("re_axis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_axis)
            Me.columnre_vision = New Global.System.Data.DataColumn("re_vision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_vision)
            Me.columnle_dsph = New Global.System.Data.DataColumn("le_dsph", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_dsph)
            Me.columnle_dcyl = New Global.System.Data.DataColumn("le_dcyl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_dcyl)
            Me.columnle_axis = New Global.System.Data.DataColumn("le_axis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_axis)
            Me.columnle_vision = New Global.System.Data.DataColumn("le_vision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_vision)
            Me.columnre_add = New Global.System.Data.DataColumn("re_add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_add)
            Me.columnle_add = New Global.System.Data.DataColumn("le_add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_add)
            Me.columnre_pd = New Global.System.Data.DataColumn("re_pd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_pd)
            Me.columnle_pd = New Global.System.Data.DataColumn("le_pd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_pd)
            Me.columnnpd = New Global.System.Data.DataColumn("npd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnpd)
            Me.columntnr = New Global.System.Data.DataColumn("tnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntnr)
            Me.columntnl = New Global.System.Data.DataColumn("tnl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntnl)
            Me.columnsyrr = New Global.System.Data.DataColumn("syrr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsyrr)
            Me.columnsyrl = New Global.System.Data.DataColumn("syrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsyrl)
            Me.columnus = New Global.System.Data.DataColumn("us", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnus)
            Me.columndilateR = New Global.System.Data.DataColumn("dilateR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndilateR)
            Me.columndilateL = New Global.System.Data.DataColumn("dilateL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndilateL)
            Me.columnre_nct = New Global.System.Data.DataColumn("re_nct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_nct)
            Me.columnle_nct = New Global.System.Data.DataColumn("le_nct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_nct)
            Me.columnre_at = New Global.System.Data.DataColumn("re_at", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_at)
            Me.columnle_at = New Global.System.Data.DataColumn("le_at", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_at)
            Me.columnre_st = New Global.System.Data.DataColumn("re_st", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_st)
            Me.columnle_st = New Global.System.Data.DataColumn("le_st", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_st)
            Me.columnbp = New Global.System.Data.DataColumn("bp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbp)
            Me.columnpast_history = New Global.System.Data.DataColumn("past_history", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpast_history)
            Me.columnremarks = New Global.System.Data.DataColumn("remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremarks)
            Me.columnsync = New Global.System.Data.DataColumn("sync", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newt_optometristRow() As t_optometristRow
            Return CType(Me.NewRow,t_optometristRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New t_optometristRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(t_optometristRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.t_optometristRowChangedEvent) Is Nothing) Then
                RaiseEvent t_optometristRowChanged(Me, New t_optometristRowChangeEvent(CType(e.Row,t_optometristRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.t_optometristRowChangingEvent) Is Nothing) Then
                RaiseEvent t_optometristRowChanging(Me, New t_optometristRowChangeEvent(CType(e.Row,t_optometristRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.t_optometristRowDeletedEvent) Is Nothing) Then
                RaiseEvent t_optometristRowDeleted(Me, New t_optometristRowChangeEvent(CType(e.Row,t_optometristRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
