Option Strict Off
Option Explicit On

Partial Public Class NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class t_opticalDataTable
        Inherits Global.System.Data.TypedTableBase(Of t_opticalRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New t_opticalDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnopt_date = MyBase.Columns("opt_date")
            Me.columnoptical_person = MyBase.Columns("optical_person")
            Me.columnserial = MyBase.Columns("serial")
            Me.columnorder_no = MyBase.Columns("order_no")
            Me.columnmrd_no = MyBase.Columns("mrd_no")
            Me.columnpatient_name = MyBase.Columns("patient_name")
            Me.columnre_dsph = MyBase.Columns("re_dsph")
            Me.columnre_dcyl = MyBase.Columns("re_dcyl")
            Me.columnre_axis = MyBase.Columns("re_axis")
            Me.columnle_dsph = MyBase.Columns("le_dsph")
            Me.columnle_dcyl = MyBase.Columns("le_dcyl")
            Me.columnle_axis = MyBase.Columns("le_axis")
            Me.columnre_add = MyBase.Columns("re_add")
            Me.columnle_add = MyBase.Columns("le_add")
            Me.columnre_pd = MyBase.Columns("re_pd")
            Me.columnle_pd = MyBase.Columns("le_pd")
            Me.columntpd = MyBase.Columns("tpd")
            Me.columnlens_type = MyBase.Columns("lens_type")
            Me.columnframe_type = MyBase.Columns("frame_type")
            Me.columnlab = MyBase.Columns("lab")
            Me.columnsync = MyBase.Columns("sync")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnopt_date = New Global.System.Data.DataColumn("opt_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopt_date)
            Me.columnoptical_person = New Global.System.Data.DataColumn("optical_person", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptical_person)
            Me.columnserial = New Global.System.Data.DataColumn("serial", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserial)
            Me.columnorder_no = New Global.System.Data.DataColumn("order_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorder_no)
            Me.columnmrd_no = New Global.System.Data.DataColumn("mrd_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmrd_no)
            Me.columnpatient_name = New Global.System.Data.DataColumn("patient_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatient_name)
            Me.columnre_dsph = New Global.System.Data.DataColumn("re_dsph", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_dsph)
            Me.columnre_dcyl = New Global.System.Data.DataColumn("re_dcyl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_dcyl)
            Me.columnre_axis = New Global.System.Data.DataColumn("re_axis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_axis)
            Me.columnle_dsph = New Global.System.Data.DataColumn("le_dsph", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_dsph)
            Me.columnle_dcyl = New Global.System.Data.DataColumn("le_dcyl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_dcyl)
            Me.columnle_axis = New Global.System.Data.DataColumn("le_axis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_axis)
            Me.columnre_add = New Global.System.Data.DataColumn("re_add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_add)
            Me.columnle_add = New Global.System.Data.DataColumn("le_add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_add)
            Me.columnre_pd = New Global.System.Data.DataColumn("re_pd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_pd)
            Me.columnle_pd = New Global.System.Data.DataColumn("le_pd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_pd)
            Me.columntpd = New Global.System.Data.DataColumn("tpd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntpd)
            Me.columnlens_type = New Global.System.Data.DataColumn("lens_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlens_type)
            Me.columnframe_type = New Global.System.Data.DataColumn("frame_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnframe_type)
            Me.columnlab = New Global.System.Data.DataColumn("lab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlab)
            Me.columnsync = New Global.System.Data.DataColumn("sync", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newt_opticalRow() As t_opticalRow
            Return CType(Me.NewRow,t_opticalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New t_opticalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(t_opticalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.t_opticalRowChangedEvent) Is Nothing) Then
                RaiseEvent t_opticalRowChanged(Me, New t_opticalRowChangeEvent(CType(e.Row,t_opticalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.t_opticalRowChangingEvent) Is Nothing) Then
                RaiseEvent t_opticalRowChanging(Me, New t_opticalRowChangeEvent(CType(e.Row,t_opticalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.t_opticalRowDeletedEvent) Is Nothing) Then
                RaiseEvent t_opticalRowDeleted(Me, New t_opticalRowChangeEvent(CType(e.Row,t_opticalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.t_opticalRowDeletingEvent) Is Nothing) Then
                RaiseEvent t_opticalRowDeleting(Me, New t_opticalRowChangeEvent(CType(e.Row,t_opticalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removet_opticalRow(ByVal row As t_opticalRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As NewDataSet = New NewDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "t_opticalDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class t_optom_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of t_optom_1Row)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnoptom_date As Global.System.Data.DataColumn
        
        Private columnoptomiest_id As Global.System.Data.DataColumn
        
        Private columnoptomiest_name As Global.System.Data.DataColumn
        
        Private columnserial As Global.System.Data.DataColumn
        
        Private columnmrd_no As Global.System.Data.DataColumn
        
        Private columnpatient_name As Global.System.Data.DataColumn
        
        Private columnin_time As Global.System.Data.DataColumn
        
        Private columntype_of_complain As Global.System.Data.DataColumn
        
        Private columnpast_history As Global.System.Data.DataColumn
        
        Private columnc_sys_med As Global.System.Data.DataColumn
        
        Private columnc_oph_med As Global.System.Data.DataColumn
        
        Private columnallergy As Global.System.Data.DataColumn
        
        Private columnexternal_exm As Global.System.Data.DataColumn
        
        Private columnpf_od As Global.System.Data.DataColumn
        
        Private columnpf_os As Global.System.Data.DataColumn
        
        Private columnocular_muscle As Global.System.Data.DataColumn
        
        Private columndistant_direct_oph_od As Global.System.Data.DataColumn
        
        Private columndistant_direct_oph_os As Global.System.Data.DataColumn
        
        Private columnabnormal_head_posture As Global.System.Data.DataColumn
        
        Private columnnct_od As Global.System.Data.DataColumn
        
        Private columnnct_os As Global.System.Data.DataColumn
        
        Private columnat_od As Global.System.Data.DataColumn
        
        Private columnat_os As Global.System.Data.DataColumn
        
        Private columnduct_od As Global.System.Data.DataColumn
        
        Private columnduct_os As Global.System.Data.DataColumn
        
        Private columnreguration_r As Global.System.Data.DataColumn
        
        Private columnreguration_l As Global.System.Data.DataColumn
        
        Private columnfield_testing_od As Global.System.Data.DataColumn
        
        Private columnfield_testing_os As Global.System.Data.DataColumn
        
        Private columnre_unaided As Global.System.Data.DataColumn
        
        Private columnle_unaided As Global.System.Data.DataColumn
        
        Private columnre_glass As Global.System.Data.DataColumn
        
        Private columnle_glass As Global.System.Data.DataColumn
        
        Private columnre_pinhole As Global.System.Data.DataColumn
        
        Private columnle_pinhole As Global.System.Data.DataColumn
        
        Private columnco As Global.System.Data.DataColumn
        
        Private columnexamination As Global.System.Data.DataColumn
        
        Private columnant_segment As Global.System.Data.DataColumn
        
        Private columneom As Global.System.Data.DataColumn
        
        Private columncoverage As Global.System.Data.DataColumn
        
        Private columnre_nct As Global.System.Data.DataColumn
        
        Private columnle_nct As Global.System.Data.DataColumn
        
        Private columnre_at As Global.System.Data.DataColumn
        
        Private columnle_at As Global.System.Data.DataColumn
        
        Private columnre_st As Global.System.Data.DataColumn
        
        Private columnle_st As Global.System.Data.DataColumn
        
        Private columnre_dsph As Global.System.Data.DataColumn
        
        Private columnle_dsph As Global.System.Data.DataColumn
        
        Private columnre_dcyl As Global.System.Data.DataColumn
        
        Private columnle_dcyl As Global.System.Data.DataColumn
        
        Private columnre_axis As Global.System.Data.DataColumn
        
        Private columnle_axis As Global.System.Data.DataColumn
        
        Private columnre_vn As Global.System.Data.DataColumn
        
        Private columnle_vn As Global.System.Data.DataColumn
        
        Private columnre_prism As Global.System.Data.DataColumn
        
        Private columnle_prism As Global.System.Data.DataColumn
        
        Private columnre_add As Global.System.Data.DataColumn
        
        Private columnle_add As Global.System.Data.DataColumn
        
        Private columnre_nv As Global.System.Data.DataColumn
        
        Private columnle_nv As Global.System.Data.DataColumn
        
        Private columnre_pd As Global.System.Data.DataColumn
        
        Private columnle_pd As Global.System.Data.DataColumn
        
        Private columnp_re_dsph As Global.System.Data.DataColumn
        
        Private columnp_le_dsph As Global.System.Data.DataColumn
        
        Private columnp_re_dcyl As Global.System.Data.DataColumn
        
        Private columnp_le_dcyl As Global.System.Data.DataColumn
        
        Private columnp_re_axis As Global.System.Data.DataColumn
        
        Private columnp_le_axis As Global.System.Data.DataColumn
        
        Private columnp_re_vn As Global.System.Data.DataColumn
        
        Private columnp_le_vn As Global.System.Data.DataColumn
        
        Private columnp_re_prism As Global.System.Data.DataColumn
        
        Private columnp_le_prism As Global.System.Data.DataColumn
        
        Private columnp_re_add As Global.System.Data.DataColumn
        
        Private columnp_le_add As Global.System.Data.DataColumn
        
        Private columnp_re_nv As Global.System.Data.DataColumn
        
        Private columnp_le_nv As Global.System.Data.DataColumn
        
        Private columnp_re_pd As Global.System.Data.DataColumn
        
        Private columnp_le_pd As Global.System.Data.DataColumn
        
        Private columntn_r As Global.System.Data.DataColumn
        
        Private columntn_l As Global.System.Data.DataColumn
        
        Private columnsyr_r As Global.System.Data.DataColumn
        
        Private columnsyr_l As Global.System.Data.DataColumn
        
        Private columnus As Global.System.Data.DataColumn
        
        Private columndilate_r As Global.System.Data.DataColumn
        
        Private columndilate_l As Global.System.Data.DataColumn
        
        Private columnnpd As Global.System.Data.DataColumn
        
        Private columnbp As Global.System.Data.DataColumn
        
        Private columnremarks As Global.System.Data.DataColumn
        
        Private columnsync As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_optom_1RowChanging As t_optom_1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_optom_1RowChanged As t_optom_1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_optom_1RowDeleting As t_optom_1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_optom_1RowDeleted As t_optom_1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "t_optom_1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property optom_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptom_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property optomiest_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptomiest_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property optomiest_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptomiest_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property serialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mrd_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmrd_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patient_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatient_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property in_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnin_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property type_of_complainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype_of_complain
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
        Public ReadOnly Property c_sys_medColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_sys_med
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c_oph_medColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_oph_med
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property allergyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnallergy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property external_exmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexternal_exm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pf_odColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpf_od
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pf_osColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpf_os
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ocular_muscleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnocular_muscle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property distant_direct_oph_odColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndistant_direct_oph_od
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property distant_direct_oph_osColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndistant_direct_oph_os
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property abnormal_head_postureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabnormal_head_posture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nct_odColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnct_od
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nct_osColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnct_os
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property at_odColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnat_od
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property at_osColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnat_os
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property duct_odColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnduct_od
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property duct_osColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnduct_os
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property reguration_rColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreguration_r
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property reguration_lColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreguration_l
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property field_testing_odColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfield_testing_od
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property field_testing_osColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfield_testing_os
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property re_unaidedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnre_unaided
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property le_unaidedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnle_unaided
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property re_glassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnre_glass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property le_glassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnle_glass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property re_pinholeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnre_pinhole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property le_pinholeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnle_pinhole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property coColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnco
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
        
    End Class
    
End Class
