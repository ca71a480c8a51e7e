Partial Public Class NewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class t_optom_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of t_optom_1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnoptom_date = New Global.System.Data.DataColumn("optom_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptom_date)
            Me.columnoptomiest_id = New Global.System.Data.DataColumn("optomiest_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptomiest_id)
            Me.columnoptomiest_name = New Global.System.Data.DataColumn("optomiest_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptomiest_name)
            Me.columnserial = New Global.System.Data.DataColumn("serial", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserial)
            Me.columnmrd_no = New Global.System.Data.DataColumn("mrd_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmrd_no)
            Me.columnpatient_name = New Global.System.Data.DataColumn("patient_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatient_name)
            Me.columnin_time = New Global.System.Data.DataColumn("in_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnin_time)
            Me.columntype_of_complain = New Global.System.Data.DataColumn("type_of_complain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype_of_complain)
            Me.columnpast_history = New Global.System.Data.DataColumn("past_history", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpast_history)
            Me.columnc_sys_med = New Global.System.Data.DataColumn("c_sys_med", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sys_med)
            Me.columnc_oph_med = New Global.System.Data.DataColumn("c_oph_med", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_oph_med)
            Me.columnallergy = New Global.System.Data.DataColumn("allergy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnallergy)
            Me.columnexternal_exm = New Global.System.Data.DataColumn("external_exm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexternal_exm)
            Me.columnpf_od = New Global.System.Data.DataColumn("pf_od", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpf_od)
            Me.columnpf_os = New Global.System.Data.DataColumn("pf_os", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpf_os)
            Me.columnocular_muscle = New Global.System.Data.DataColumn("ocular_muscle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnocular_muscle)
            Me.columndistant_direct_oph_od = New Global.System.Data.DataColumn("distant_direct_oph_od", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndistant_direct_oph_od)
            Me.columndistant_direct_oph_os = New Global.System.Data.DataColumn("distant_direct_oph_os", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndistant_direct_oph_os)
            Me.columnabnormal_head_posture = New Global.System.Data.DataColumn("abnormal_head_posture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabnormal_head_posture)
            Me.columnnct_od = New Global.System.Data.DataColumn("nct_od", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnct_od)
            Me.columnnct_os = New Global.System.Data.DataColumn("nct_os", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnct_os)
            Me.columnat_od = New Global.System.Data.DataColumn("at_od", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnat_od)
            Me.columnat_os = New Global.System.Data.DataColumn("at_os", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnat_os)
            Me.columnduct_od = New Global.System.Data.DataColumn("duct_od", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnduct_od)
            Me.columnduct_os = New Global.System.Data.DataColumn("duct_os", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnduct_os)
            Me.columnreguration_r = New Global.System.Data.DataColumn("reguration_r", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreguration_r)
            Me.columnreguration_l = New Global.System.Data.DataColumn("reguration_l", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreguration_l)
            Me.columnfield_testing_od = New Global.System.Data.DataColumn("field_testing_od", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfield_testing_od)
            Me.columnfield_testing_os = New Global.System.Data.DataColumn("field_testing_os", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfield_testing_os)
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
            Me.columnexamination = New Global.System.Data.DataColumn("examination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexamination)
            Me.columnant_segment = New Global.System.Data.DataColumn("ant_segment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnant_segment)
            Me.columneom = New Global.System.Data.DataColumn("eom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneom)
            Me.columncoverage = New Global.System.Data.DataColumn("coverage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoverage)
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
            Me.columnre_dsph = New Global.System.Data.DataColumn("re_dsph", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_dsph)
            Me.columnle_dsph = New Global.System.Data.DataColumn("le_dsph", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_dsph)
            Me.columnre_dcyl = New Global.System.Data.DataColumn("re_dcyl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_dcyl)
            Me.columnle_dcyl = New Global.System.Data.DataColumn("le_dcyl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_dcyl)
            Me.columnre_axis = New Global.System.Data.DataColumn("re_axis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_axis)
            Me.columnle_axis = New Global.System.Data.DataColumn("le_axis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_axis)
            Me.columnre_vn = New Global.System.Data.DataColumn("re_vn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_vn)
            Me.columnle_vn = New Global.System.Data.DataColumn("le_vn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_vn)
            Me.columnre_prism = New Global.System.Data.DataColumn("re_prism", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_prism)
            Me.columnle_prism = New Global.System.Data.DataColumn("le_prism", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_prism)
            Me.columnre_add = New Global.System.Data.DataColumn("re_add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_add)
            Me.columnle_add = New Global.System.Data.DataColumn("le_add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_add)
            Me.columnre_nv = New Global.System.Data.DataColumn("re_nv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_nv)
            Me.columnle_nv = New Global.System.Data.DataColumn("le_nv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_nv)
            Me.columnre_pd = New Global.System.Data.DataColumn("re_pd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_pd)
            Me.columnle_pd = New Global.System.Data.DataColumn("le_pd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnle_pd)
            Me.columnp_re_dsph = New Global.System.Data.DataColumn("p_re_dsph", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_re_dsph)
            Me.columnp_le_dsph = New Global.System.Data.DataColumn("p_le_dsph", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_le_dsph)
            Me.columnp_re_dcyl = New Global.System.Data.DataColumn("p_re_dcyl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_re_dcyl)
            Me.columnp_le_dcyl = New Global.System.Data.DataColumn("p_le_dcyl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_le_dcyl)
            Me.columnp_re_axis = New Global.System.Data.DataColumn("p_re_axis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_re_axis)
            Me.columnp_le_axis = New Global.System.Data.DataColumn("p_le_axis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_le_axis)
            Me.columnp_re_vn = New Global.System.Data.DataColumn("p_re_vn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_re_vn)
            Me.columnp_le_vn = New Global.System.Data.DataColumn("p_le_vn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_le_vn)
            Me.columnp_re_prism = New Global.System.Data.DataColumn("p_re_prism", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_re_prism)
            Me.columnp_le_prism = New Global.System.Data.DataColumn("p_le_prism", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_le_prism)
            Me.columnp_re_add = New Global.System.Data.DataColumn("p_re_add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_re_add)
            Me.columnp_le_add = New Global.System.Data.DataColumn("p_le_add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_le_add)
            Me.columnp_re_nv = New Global.System.Data.DataColumn("p_re_nv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_re_nv)
            Me.columnp_le_nv = New Global.System.Data.DataColumn("p_le_nv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_le_nv)
            Me.columnp_re_pd = New Global.System.Data.DataColumn("p_re_pd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_re_pd)
            Me.columnp_le_pd = New Global.System.Data.DataColumn("p_le_pd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp_le_pd)
            Me.columntn_r = New Global.System.Data.DataColumn("tn_r", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntn_r)
            Me.columntn_l = New Global.System.Data.DataColumn("tn_l", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntn_l)
            Me.columnsyr_r = New Global.System.Data.DataColumn("syr_r", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsyr_r)
            Me.columnsyr_l = New Global.System.Data.DataColumn("syr_l", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsyr_l)
            Me.columnus = New Global.System.Data.DataColumn("us", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnus)
            Me.columndilate_r = New Global.System.Data.DataColumn("dilate_r", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndilate_r)
            Me.columndilate_l = New Global.System.Data.DataColumn("dilate_l", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndilate_l)
            Me.columnnpd = New Global.System.Data.DataColumn("npd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnpd)
            Me.columnbp = New Global.System.Data.DataColumn("bp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbp)
            Me.columnremarks = New Global.System.Data.DataColumn("remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremarks)
            Me.columnsync = New Global.System.Data.DataColumn("sync", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsync)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newt_optom_1Row() As t_optom_1Row
            Return CType(Me.NewRow,t_optom_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New t_optom_1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(t_optom_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.t_optom_1RowChangedEvent) Is Nothing) Then
                RaiseEvent t_optom_1RowChanged(Me, New t_optom_1RowChangeEvent(CType(e.Row,t_optom_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.t_optom_1RowChangingEvent) Is Nothing) Then
                RaiseEvent t_optom_1RowChanging(Me, New t_optom_1RowChangeEvent(CType(e.Row,t_optom_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.t_optom_1RowDeletedEvent) Is Nothing) Then
                RaiseEvent t_optom_1RowDeleted(Me, New t_optom_1RowChangeEvent(CType(e.Row,t_optom_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.t_optom_1RowDeletingEvent) Is Nothing) Then
                RaiseEvent t_optom_1RowDeleting(Me, New t_optom_1RowChangeEvent(CType(e.Row,t_optom_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removet_optom_1Row(ByVal row As t_optom_1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As NewDataSet = New NewDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "t_optom_1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class t_optometristDataTable
        Inherits Global.System.Data.TypedTableBase(Of t_optometristRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnmrd_no As Global.System.Data.DataColumn
        
        Private columnopt_date As Global.System.Data.DataColumn
        
        Private columnin_time As Global.System.Data.DataColumn
        
        Private columnoptometrist_id As Global.System.Data.DataColumn
        
        Private columnoptometrist_name As Global.System.Data.DataColumn
        
        Private columnre_unaided As Global.System.Data.DataColumn
        
        Private columnle_unaided As Global.System.Data.DataColumn
        
        Private columnre_glass As Global.System.Data.DataColumn
        
        Private columnle_glass As Global.System.Data.DataColumn
        
        Private columnre_pinhole As Global.System.Data.DataColumn
        
        Private columnle_pinhole As Global.System.Data.DataColumn
        
        Private columnco As Global.System.Data.DataColumn
        
        Private columncomplain_type As Global.System.Data.DataColumn
        
        Private columnother_complain As Global.System.Data.DataColumn
        
        Private columnexamination As Global.System.Data.DataColumn
        
        Private columnant_segment As Global.System.Data.DataColumn
        
        Private columneom As Global.System.Data.DataColumn
        
        Private columncoverage As Global.System.Data.DataColumn
        
        Private columnre_dsph As Global.System.Data.DataColumn
        
        Private columnre_dcyl As Global.System.Data.DataColumn
        
        Private columnre_axis As Global.System.Data.DataColumn
        
        Private columnre_vision As Global.System.Data.DataColumn
        
        Private columnle_dsph As Global.System.Data.DataColumn
        
        Private columnle_dcyl As Global.System.Data.DataColumn
        
        Private columnle_axis As Global.System.Data.DataColumn
        
        Private columnle_vision As Global.System.Data.DataColumn
        
        Private columnre_add As Global.System.Data.DataColumn
        
        Private columnle_add As Global.System.Data.DataColumn
        
        Private columnre_pd As Global.System.Data.DataColumn
        
        Private columnle_pd As Global.System.Data.DataColumn
        
        Private columnnpd As Global.System.Data.DataColumn
        
        Private columntnr As Global.System.Data.DataColumn
        
        Private columntnl As Global.System.Data.DataColumn
        
        Private columnsyrr As Global.System.Data.DataColumn
        
        Private columnsyrl As Global.System.Data.DataColumn
        
        Private columnus As Global.System.Data.DataColumn
        
        Private columndilateR As Global.System.Data.DataColumn
        
        Private columndilateL As Global.System.Data.DataColumn
        
        Private columnre_nct As Global.System.Data.DataColumn
        
        Private columnle_nct As Global.System.Data.DataColumn
        
        Private columnre_at As Global.System.Data.DataColumn
        
        Private columnle_at As Global.System.Data.DataColumn
        
        Private columnre_st As Global.System.Data.DataColumn
        
        Private columnle_st As Global.System.Data.DataColumn
        
        Private columnbp As Global.System.Data.DataColumn
        
        Private columnpast_history As Global.System.Data.DataColumn
        
        Private columnremarks As Global.System.Data.DataColumn
        
        Private columnsync As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "t_optometrist"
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
        Public ReadOnly Property mrd_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmrd_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property opt_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopt_date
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
        Public ReadOnly Property optometrist_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptometrist_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property optometrist_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptometrist_name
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_optometristRowChanging As t_optometristRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_optometristRowChanged As t_optometristRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_optometristRowDeleted As t_optometristRowChangeEventHandler
        
    End Class
    
End Class
