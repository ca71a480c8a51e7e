#Region "Namespace"
Imports System.Data.SqlServerCe
#End Region

''' <summary>
''' Seeds the master tables of a new database with fixed rows. Each Shared routine fills one table
''' and does not call the others. It points one SqlCeCommand at cn, opens cn, and runs one INSERT
''' per row by replacing CommandText on that same command. It then disposes the command and closes
''' cn. No routine checks for rows already present, so calling one twice either adds a second copy
''' of every row or stops at the first statement the table's constraints reject. Columns left out of
''' an INSERT take whatever default the table defines.
''' </summary>
Public Class clsDefaultData
#Region "Database version Record"
    Public Shared Sub db_version()
        ' The command is local to this call, so no CommandText or connection binding carries over
        ' from one seeding routine to the next. Each routine in the class builds and disposes its
        ' own command in the same way.
        Dim cmd As New SqlCeCommand
        ' Binding the command before opening works because SqlCeCommand needs an open connection
        ' only when a statement executes, not when Connection is assigned. The two steps could be
        ' swapped without changing the result.
        cmd.Connection = cn
        ' Open is called before the Try begins, so the Finally below covers only the statements
        ' after this call. The Finally disposes the command and closes cn.
        cn.Open()
        ' The value is written as a quoted literal. If the column is numeric, SQL Server Compact
        ' converts it on insert, so it has to stay digit-only. A second call adds another row and
        ' does not update this one.
        Try
            cmd.CommandText = "INSERT INTO db_version ( db_version) VALUES ( '0')"
            ' The affected-row count that ExecuteNonQuery returns is discarded. An INSERT with a
            ' single VALUES list either adds exactly one row or throws, so the count would tell
            ' the caller nothing it could not already infer from the call returning normally.
            cmd.ExecuteNonQuery()
        Finally
            ' The Finally has no Catch. Cleanup runs on both the normal and the exception path,
            ' and an exception from the INSERT still reaches the caller once the command is
            ' disposed and cn is closed.
            cmd.Dispose()
            ' The routine ends with cn closed whether the insert succeeded or not, so code that
            ' runs afterwards never finds cn left open by this call.
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_AREA"
    ''' <summary>
    ''' Eleven area names. area_name is the only column supplied.
    ''' </summary>
    Public Shared Sub m_area()
        ' As in db_version, one command object serves every row of this routine. Only its
        ' CommandText changes between statements, while its Connection stays bound to cn for the
        ' whole run of eleven inserts.
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' No transaction wraps these statements, here or in the other routines. If one INSERT
            ' throws, the rows already inserted stay, and the exception leaves the routine at that
            ' statement.
            cmd.CommandText = "INSERT INTO m_area ( area_name) VALUES ( 'Asansol City')"
            cmd.ExecuteNonQuery()
            ' Overwriting CommandText is all that is needed between rows because no statement here
            ' uses parameters. If the values were moved into SqlCeParameter objects, the
            ' Parameters collection would have to be cleared or refilled before each execute, or
            ' the previous row's parameters would still be attached to the command.
            cmd.CommandText = "INSERT INTO m_area ( area_name) VALUES ( 'Burnpur')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_area ( area_name) VALUES ( 'Kulti')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_area ( area_name) VALUES ( 'Gopalpur')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_area ( area_name) VALUES ( 'Niyamatpur')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_area ( area_name) VALUES ( 'Barakar')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_area ( area_name) VALUES ( 'Sarwari')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_area ( area_name) VALUES ( 'Andal')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_area ( area_name) VALUES ( 'Raniganj')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_area ( area_name) VALUES ( 'Durgapur')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_area ( area_name) VALUES ( 'Puruliya')"
            ' This is the eleventh and last area. Adding an area means adding one more CommandText
            ' and ExecuteNonQuery pair before the Finally. The order of the pairs is the only
            ' ordering this routine gives the rows.
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_EMAIL_GROUP"
    ''' <summary>
    ''' A single group row, so the table is not empty after seeding.
    ''' </summary>
    Public Shared Sub m_email_group()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' The group is identified only by this text. No other routine in the class refers to
            ' 'Group1', so renaming it here changes this table alone, and any code elsewhere that
            ' looks the group up by name would have to use the new text.
            cmd.CommandText = "INSERT INTO m_email_group ( group_name) VALUES ( 'Group1')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_ADVICE_LIST"
    ''' <summary>
    ''' The dotted runs and the '( RE / LE )' choices are literal text stored in the row. Nothing in
    ''' this routine fills them in.
    ''' </summary>
    Public Shared Sub m_advice_list()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Six advice texts go in, in the order written. Each is a whole line in the single
            ' advice_list column, with no separate fields for dose or duration, so code reading
            ' the table gets each one back as one string and must split it itself if it needs the
            ' parts.
            cmd.CommandText = "INSERT INTO m_advice_list ( advice_list) VALUES ( 'SALT - RESTRICTED')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_advice_list ( advice_list) VALUES ( 'DIABETIC DIET')"
            cmd.ExecuteNonQuery()
            ' The quoted text for this row ends with a space after the closing parenthesis.
            ' Nothing trims the literal, so the stored value keeps that space, and .NET code that
            ' compares it with an exact string must include the space too.
            cmd.CommandText = "INSERT INTO m_advice_list ( advice_list) VALUES ( 'TAB. TAXIM-O ( 200 MG) ')"
            cmd.ExecuteNonQuery()
            ' The runs of spaces around the dots, two before and three after, are stored as
            ' written. A SQL string literal keeps every character between its quotes, spaces
            ' included.
            cmd.CommandText = "INSERT INTO m_advice_list ( advice_list) VALUES ( 'CIPLOX-TZ 1 TAB. BDPC  .....   Days')"
            cmd.ExecuteNonQuery()
            ' Parentheses and slashes inside the quotes are ordinary characters in a SQL string
            ' literal and need no escaping. Only a single quote would end the literal early, and
            ' none of the six advice texts contains one.
            cmd.CommandText = "INSERT INTO m_advice_list ( advice_list) VALUES ( 'VIGAMOX EYE DROPS ( RE / LE )  ............  TIMES DAILY')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_advice_list ( advice_list) VALUES ( 'TIMOLET OD / BEXOL EYE DROPS ( RE / LE ) .......  TIMES DAILY')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_DRUGLISTS"
    ''' <summary>
    ''' drug_code is alphabet followed by serial zero-padded to four digits. For example, ('L', '3')
    ''' goes with 'L0003' and ('O', '2') with 'O0002'. The three values are written separately in
    ''' each row, so a change to one must be mirrored in the other two. serial counts from 1 within
    ''' each letter, so the next 'L' entry would be serial '5' with code 'L0005'.
    ''' </summary>
    Public Shared Sub m_druglists()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        ' The 26 rows are not written in alphabet order. The S and X entries come first, then A,
        ' G, H and R, and later serials of a letter are scattered among other letters. Statement
        ' order affects no stored code, because alphabet, serial and drug_code are all given as
        ' literals in every row rather than worked out from position.
        Try
            ' Every value is an inline SQL literal between single quotes. Any apostrophe inside the
            ' text must be written twice ('') or the statement fails to parse. The texts in these rows
            ' contain none.
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'S', '1', 'S0001', 'Systane', 'ocular lubricant (OK yoo lar LOO bri kant)', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/systane.html')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'X', '1', 'X0001', 'Xiidra', 'lifitegrast ophthalmic (LIF e TEG rast off THAL mik)', 'Xiidra', 'Xiidra (lifitegrast) works by blocking a certain protein on the surface of cells in your body. This protein can cause your eyes to not produce enough tears, or to produce tears that are not the correct consistency to keep your eyes healthy.  Xiidra eye drops are used to treat symptoms of dry eye disease.', 'https://www.drugs.com/xiidra.html')"
            cmd.ExecuteNonQuery()
            ' Many rows repeat the same brand list and used_for text word for word. Each row stores
            ' its own copy, so a correction has to be made in every row that carries it.
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'A', '1', 'A0001', 'Artificial Tears', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/artificial-tears.html')"
            ' Every row fills all eight listed columns. source holds a web page address for the
            ' entry as plain text. Nothing in this routine reads, checks or opens it, so a wrong
            ' or dead address is stored just as readily as a good one.
            cmd.ExecuteNonQuery()
            ' Seventeen of the 26 rows carry the identical eighteen-name brand list with
            ' generic_name 'ocular lubricant'. They are the S0001, A0001, G0001, R0001, L0003,
            ' O0001, T0001, C0001, C0002, H0002, I0001, M0001, O0002, O0003, S0002, U0001 and
            ' V0001 rows. A correction to that list or its used_for text touches all seventeen
            ' statements.
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'G', '1', 'G0001', 'GenTeal', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/genteal.html')"
            cmd.ExecuteNonQuery()
            ' generic_name and brand_name are empty strings here, not NULL, so a reader gets "" for
            ' this entry.
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'H', '1', 'H0001', 'hypromellose (Intraocular route)', '', '', 'Hypromellose is used as a surgical aid in certain eye surgeries, such as cataract removal and lens implantation procedures. It helps maintain the shape of the eye during surgery as well as protect the tissues of the eye from damage due to surgical instruments.  hypromellose is available only with your doctors prescription.', 'https://www.drugs.com/cons/hypromellose-intraocular.html')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'R', '1', 'R0001', 'Refresh', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/refresh.html')"
            ' The zero padding in drug_code is typed into each literal rather than computed, so
            ' the rule holds only while each new row is written to match it. Four digits cover
            ' serials up to 9999. Serial 10000 would give a five-character number part and break
            ' the fixed width of the code.
            cmd.ExecuteNonQuery()
            ' alphabet is the first letter of drug_name in upper case, whatever the case of the
            ' name itself. This row and O0003 have names that begin with a lower-case letter and
            ' still carry 'L' and 'O'. For this row generic_name is the same text as drug_name.
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'L', '1', 'L0001', 'lifitegrast ophthalmic', 'lifitegrast ophthalmic', 'Xiidra', 'Lifitegrast works by blocking a certain protein on the surface of cells in your body. This protein can cause your eyes to not produce enough tears, or to produce tears that are not the correct consistency to keep your eyes healthy.  Lifitegrast ophthalmic (for the eyes) is used to treat symptoms of dry eye disease.', 'https://www.drugs.com/mtm/lifitegrast-ophthalmic.html')"
            cmd.ExecuteNonQuery()
            ' brand_name in this row and in P0001 is the same sentence, and it names the products
            ' of both rows. That shared sentence is the only connection between the two entries.
            ' No column links one drug row to another.
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'F', '1', 'F0001', 'FreshKote drops', 'lubricant', 'Examples include FreshKote and Puralube Tears', 'Temporarily relieving burning and irritation caused by dry eyes. It may also be used for other conditions as determined by your doctor.  FreshKote drops are an eye lubricant. It works by coating the eye, which relieves dryness.', 'https://www.drugs.com/cdi/freshkote-drops.html')"
            cmd.ExecuteNonQuery()
            ' L0002 and T0002 likewise share one brand_name sentence that names both. These two
            ' rows and L0004 carry generic_name 'artificial tear', a value distinct from the
            ' 'ocular lubricant' that most other rows hold.
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'L', '2', 'L0002', 'Lacri-Lube S.O.P. ointment', 'artificial tear', 'Examples include Lacri-Lube S.O.P. and Tears Again', 'Lacri-Lube S.O.P. ointment is used for: Treating dry eyes. It may also be used for other conditions as determined by your doctor.  Lacri-Lube S.O.P. ointment is an eye lubricant. It works by providing tear-like lubrication for relief of dry eyes and eye irritation.', 'https://www.drugs.com/cdi/lacri-lube-s-o-p-ointment.html')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'L', '3', 'L0003', 'Liquitears', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/liquitears.html')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'O', '1', 'O0001', 'Oasis Tears', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/oasis-tears.html')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'T', '1', 'T0001', 'TheraTears', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/theratears.html')"
            cmd.ExecuteNonQuery()
            ' The two C rows are inserted one after the other. The L, O, H, S, T and M rows
            ' instead have their serials spread across the list, separated by rows of other
            ' letters.
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'C', '1', 'C0001', 'Celluvisc', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/celluvisc.html')"
            cmd.ExecuteNonQuery()
            ' generic_name here has a trailing space after 'lubricant'. It is stored that way, so
            ' .NET code that compares this value with the same word from other rows, or groups
            ' rows by it in memory, sees two different strings.
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'C', '2', 'C0002', 'Clear Eyes CLR', 'ocular lubricant ', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/clear-eyes-clr.html')"
            cmd.ExecuteNonQuery()
            ' This is the second H entry. H0001 was inserted ten statements earlier, which shows
            ' that serial counts entries per letter rather than positions in this list.
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'H', '2', 'H0002', 'Hypotears', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/hypotears.html')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'I', '1', 'I0001', 'Isopto Tears', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/isopto-tears.html')"
            cmd.ExecuteNonQuery()
            ' This is the fourth L entry. Between L0003 and this row, the statements for O0001,
            ' T0001, C0001, C0002, H0002 and I0001 run. The serials of one letter are therefore
            ' not contiguous in insert order and cannot be rebuilt by counting rows as they
            ' arrive.
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'L', '4', 'L0004', 'Lacrisert insert', 'artificial tear', 'Lacrisert', 'Treating moderate to severe dry eye conditions, especially in patients who do not respond to other medicines. It is also used to treat other eye conditions, including corneal inflammation exposure, decreased corneal sensitivity, and repeated corneal exposures.  Lacrisert insert is an eye lubricant. It works by providing tear-like lubrication for relief of dry eyes and eye irritation.', 'https://www.drugs.com/cdi/lacrisert-insert.html')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'M', '1', 'M0001', 'Moisture Drops', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/moisture-drops.html')"
            cmd.ExecuteNonQuery()
            ' This row's generic_name is 'methylcellulose' and its brand_name names a single
            ' product. It is unlike the eighteen-name list shared by the ocular lubricant rows.
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'M', '2', 'M0002', 'Murocel eye drops', 'methylcellulose', 'Murocel', 'Treating dry eyes. It may also be used for other conditions as determined by your doctor.  Murocel eye drops are an eye lubricant. It works by lubricating the eye.', 'https://www.drugs.com/cdi/murocel-eye-drops.html')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'O', '2', 'O0002', 'Opti-Free Rewetting Drops', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/opti-free-rewetting-drops.html')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'O', '3', 'O0003', 'optive', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/optive.html')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'P', '1', 'P0001', 'Puralube Tears drops', 'lubricant', 'Examples include FreshKote and Puralube Tears', 'Puralube Tears drops are used for: Temporarily relieving burning and irritation caused by dry eyes. It may also be used for other conditions as determined by your doctor.  Puralube Tears drops are an eye lubricant. It works by coating the eye, which relieves dryness.', 'https://www.drugs.com/cdi/puralube-tears-drops.html')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'S', '2', 'S0002', 'Soothe', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/soothe.html')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'T', '2', 'T0002', 'Tears Again ointment', 'artificial tear', 'Examples include Lacri-Lube S.O.P. and Tears Again', 'Tears Again ointment is used for: Treating dry eyes. It may also be used for other conditions as determined by your doctor.  Tears Again ointment is an eye lubricant. It works by providing tear-like lubrication for relief of dry eyes and eye irritation.', 'https://www.drugs.com/cdi/tears-again-ointment.html')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'U', '1', 'U0001', 'Ultra Fresh', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/ultra-fresh.html')"
            cmd.ExecuteNonQuery()
            ' This is the 26th and last row. A drug whose name starts with a letter not used yet,
            ' such as B, would begin that letter at serial '1' with code 'B0001'. After seeding,
            ' nine of the sixteen letters used have one entry, C, H, M, S and T have two, O has
            ' three and L has four.
            cmd.CommandText = "INSERT INTO m_druglists ( alphabet,serial,drug_code,drug_name,generic_name,brand_name,used_for,source) VALUES ( 'V', '1', 'V0001', 'Visine Tears', 'ocular lubricant', 'Artificial Tears, Celluvisc, Clear Eyes CLR, GenTeal, Hypotears, Isopto Tears, Lacri-Lube S.O.P., Liquitears, Moisture Drops, Oasis Tears, Opti-Free Rewetting Drops, optive, Refresh, Soothe, Systane, TheraTears, Ultra Fresh, Visine Tears', 'There are many brands and forms of ocular lubricant available and not all are listed on this leaflet.  Ocular lubricant is a solution specially formulated to moisten the eyes.  Ocular lubricant is used to relieve burning, irritation, and discomfort caused by dry eyes.', 'https://www.drugs.com/mtm/visine-tears.html')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_FRAME_FILTER"
    ''' <summary>
    ''' filter names a category and filter_value is one option in it. Rows of one category need not
    ''' be adjacent: 'Type' rows start this list and resume after the 'Gender' rows. An option is
    ''' identified only by its filter and value together.
    ''' </summary>
    Public Shared Sub m_frame_filter()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        ' The 96 rows fall into ten categories. Grouping them by filter gives Type 6, Gender 5,
        ' Face Shape 4, Frame Shape 9, Fit 4, Collection 29, Color 19, Material 5, Brand 12 and
        ' Style 3, which sums to 96. A value added to a category changes only that category's
        ' count, wherever in this list its statement is placed.
        Try
            ' Category names are written out in full in every row, with the spaces and capitals
            ' shown. A query for one category must use exactly the same text, because this
            ' repeated string is the only thing that groups a category's rows together.
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Type', 'METAL SUPRA')"
            cmd.ExecuteNonQuery()
            ' Values within one category mix cases. The first Type value is all upper case while
            ' the later Type values are lower case. Each is stored exactly as typed.
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Gender', 'Women')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Gender', 'Men')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Gender', 'Unisex')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Gender', 'Boys')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Gender', 'Girls')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Type', 'eyeglasses')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Type', 'progressive')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Type', 'multi-focal')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Type', 'Rx sunglasses')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Type', 'sunglasses')"
            cmd.ExecuteNonQuery()
            ' 'Oval' under Face Shape and 'Oval/Round' under Frame Shape are distinct values. An
            ' exact match on 'Oval' finds only the Face Shape row, while LIKE 'Oval%' finds both,
            ' across two categories.
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Face Shape', 'Oval')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Face Shape', 'Round')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Face Shape', 'Square')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Face Shape', 'Heart')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Frame Shape', 'Rectangle/Square')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Frame Shape', 'Cat Eye')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Frame Shape', 'Pillow')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Frame Shape', 'Oval/Round')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Frame Shape', 'Butterfly')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Frame Shape', 'Rimless')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Frame Shape', 'Geometric')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Frame Shape', 'Panthos')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Frame Shape', 'Pilot')"
            cmd.ExecuteNonQuery()
            ' Fit holds four values in one category. Like every category here, it is a flat list
            ' with no order column, so any display order comes from the query or from insert
            ' order.
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Fit', 'Normal')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Fit', 'Kids')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Fit', 'Wide')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Fit', 'Petite')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Top Rated')"
            cmd.ExecuteNonQuery()
            ' 'Color' here is a value under Collection, and it is also the name of a whole
            ' category further down. Code that reads filter_value without filter cannot tell which
            ' is meant.
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Color')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Fashion')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Simple')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Basic')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Urban Attitude')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Active')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Back to School')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Highstreet')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Retro')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Forever Young')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Glamour')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Traditional')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Indigo')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Express me')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Bold')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Modern')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Classic')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Icons')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Lifestyle')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Tort')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Downtown')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Essentials')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Poppy')"
            cmd.ExecuteNonQuery()
            ' 'Tech' and the next value, 'Tech Chromance', share a prefix. LIKE 'Tech%' returns
            ' both Collection rows, while an equality match on 'Tech' returns one.
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Tech')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Tech Chromance')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Casual Chic')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Plaid')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Collection', 'Uptown')"
            cmd.ExecuteNonQuery()
            ' Nineteen Color values follow, ending with 'Orange'. 'Tortoise' here and 'Tort' under
            ' Collection are different texts in different categories, yet LIKE 'Tort%' matches
            ' both.
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Black')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Tortoise')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Brown')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Blue')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Purple')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Gunmetal')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Grey')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Green')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Pink')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Burgundy')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Gold')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Red')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Silver')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Copper')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Multi')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Pewter')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'White')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Clear')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Color', 'Orange')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Material', 'Plastic')"
            cmd.ExecuteNonQuery()
            ' 'Metal' here and 'METAL SUPRA' under Type belong to different categories. A text
            ' search on filter_value alone that ignores case and filter can return both.
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Material', 'Metal')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Material', 'Titanium')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Material', 'Stainless Steel')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Material', 'Rubber')"
            cmd.ExecuteNonQuery()
            ' Several Brand values begin with the full text of another Brand value followed by
            ' extra words. A prefix search for a shorter name also returns the longer ones, and
            ' only an exact match keeps them apart.
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Brand', 'Ray-Ban')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Brand', 'Armani Exchange')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Brand', 'Ray-Ban Jr')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Brand', 'Vogue')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Brand', 'Merona')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Brand', 'Mossimo Mens')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Brand', 'Coach')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Brand', 'DKNY')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Brand', 'Emporio Armani')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Brand', 'Oakley')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Brand', 'Mossimo')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Brand', 'Mossimo Kids')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Style', 'Full Rim')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Style', 'Half Rim')"
            cmd.ExecuteNonQuery()
            ' 'Rimless' is also seeded under 'Frame Shape'. The two rows differ only in filter.
            cmd.CommandText = "INSERT INTO m_frame_filter ( filter,filter_value) VALUES ( 'Style', 'Rimless')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_FRAME_NAMES"
    ''' <summary>
    ''' frame_code runs from F001 to F005 in insert order, zero-padded to three digits. The next
    ''' frame would take F006.
    ''' </summary>
    Public Shared Sub m_frame_names()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' F001's name is spelled differently from the brand text that begins the other four
            ' names. Neither an exact nor a prefix match on one spelling finds all five rows. This
            ' table has no column that refers to m_frame_filter, whose Brand rows are separate
            ' text values.
            cmd.CommandText = "INSERT INTO m_frame_names ( frame_code,frame_name) VALUES ( 'F001', 'RAYBAN')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_names ( frame_code,frame_name) VALUES ( 'F002', 'RAY-BAN RB3025')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_names ( frame_code,frame_name) VALUES ( 'F003', 'RAY-BAN RB3025-58')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_frame_names ( frame_code,frame_name) VALUES ( 'F004', 'RAY-BAN RB3025-59')"
            cmd.ExecuteNonQuery()
            ' Three digits allow codes up to F999. Past that the width grows, and as text 'F1000'
            ' sorts before 'F200', because comparison stops at the first differing character,
            ' where '1' comes before '2'.
            cmd.CommandText = "INSERT INTO m_frame_names ( frame_code,frame_name) VALUES ( 'F005', 'RAY-BAN RB3025-60')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_MEDICINE_UNIT"
    ''' <summary>
    ''' quantity_per_unit is how many single items one unit holds. Dozen is 12, and Tablet and
    ''' Bottle are 1 each, so 3 Dozen gives 3 × 12 = 36 items.
    ''' </summary>
    Public Shared Sub m_medicine_unit()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Tablet and Bottle both carry 1, so quantity_per_unit alone cannot tell them apart,
            ' and unit_name is the only column that does. The value is given as a quoted literal,
            ' like the other numbers in this class.
            cmd.CommandText = "INSERT INTO m_medicine_unit ( unit_name,quantity_per_unit) VALUES ( 'Tablet', '1')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_medicine_unit ( unit_name,quantity_per_unit) VALUES ( 'Dozen', '12')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_medicine_unit ( unit_name,quantity_per_unit) VALUES ( 'Bottle', '1')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_MANUFACTURER_COMPANY"
    ''' <summary>
    ''' company_code is a three-digit zero-padded string, from '001' to '010'. Fixed width keeps
    ''' text order the same as numeric order up to '999', and the next code would be '011'.
    ''' </summary>
    Public Shared Sub m_manufacturer_company()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Codes and insert order agree here. '001' is written first and '010' last, with no
            ' gap, so after seeding the highest code, '010', equals the row count of ten. A code
            ' skipped or used twice when adding a row would break that match.
            cmd.CommandText = "INSERT INTO m_manufacturer_company ( company_code,company_name) VALUES ( '001', 'NOVARTIS')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_manufacturer_company ( company_code,company_name) VALUES ( '002', 'REGENERON')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_manufacturer_company ( company_code,company_name) VALUES ( '003', 'ALLERGAN')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_manufacturer_company ( company_code,company_name) VALUES ( '004', 'ROCHE')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_manufacturer_company ( company_code,company_name) VALUES ( '005', 'VALEANT')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_manufacturer_company ( company_code,company_name) VALUES ( '006', 'SANTEN')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_manufacturer_company ( company_code,company_name) VALUES ( '007', 'BAYER')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_manufacturer_company ( company_code,company_name) VALUES ( '008', 'PFIZER')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_manufacturer_company ( company_code,company_name) VALUES ( '009', 'SENJU')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_manufacturer_company ( company_code,company_name) VALUES ( '010', 'AKORN')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_INS_COMPANY"
    ''' <summary>
    ''' Only company_name is supplied, with no code column as the manufacturers have. Rows can be
    ''' told apart by name and by whatever key the table itself defines.
    ''' </summary>
    Public Shared Sub m_ins_company()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Thirty-four names go in, all upper case, and each row supplies only the name. Some
            ' words shared between names appear in more than one spelling across rows, so grouping
            ' or searching by a common word has to allow for each stored form.
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'RAKSHA TPA PVT LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'UNITED HEALTH CARE PAREKH TPA LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'MD INDIA HEALTH CARE SERVICES')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'MEDI ASSIST INDIA TPA PVT LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'HEALTH INDIA TPA SERVICES PVT LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'DEDICATED HEALTH SERVICES INDIA')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'PARAMOUNT HEALTH SERVICES TPA PRIVATE LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'MEDSAVE HEALTH CARE TPA LIMITED')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'MEDICARE TPA SERVICES PVT LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'FAMILY HEALTH PLAN TPA LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'HERITAGE HEALTH TPA PVT LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'GENINS INDIA INSURANCE TPA LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'VIPUL NEDCROP TPA PVT LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'SPURTHI MEDITECH TPA SOLUTION PVT LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'GRAND HEALTH CARE TPA PVT LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'SAFEWAY TPA PVT LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'ANYUTA TPA MEDINATE HEALTH CARE TPA LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'ROTHSHELD HEALTH CARE TPA SERVICES PVT LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'STAR HEALTH AND ALLIED INSURSANCE COMP.LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'RELIGARE HEALTH INSURANCE CO.LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'AXA ASSISTANCE SERVICE PVT LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'CHOLA MANDALAM MS GENRAL INSURANCE')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'BAJAJ ALLIANZ GENRAL INSURANCE')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'RELIANCE GENERAL INSURANCE')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'CIGNA TTK HEALTH INSURANCE')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'HDFC ERGO GENERAL INSURANCE')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'UNIVERSAL SOMO GENRAL INSURANCE.CO')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'ICICI LOMBARD GENRAL INSURANCE')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'WB POLICE SHAYAK GENINS INDIA INSURANCE')"
            cmd.ExecuteNonQuery()
            ' The ampersand and the periods in names here are ordinary characters inside a SQL
            ' string literal and need no escaping between the quotes.
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'L&T GENRAL INSURANCE CO LTD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'IFFO TOKIO GENRAL INSURANCE')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'UNITED INDIA GENRAL INSURANCE')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'NEW INDIA ASSURANCE GENERAL INSURANCE')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ins_company ( company_name) VALUES ( 'SBI GENERAL INSURANCE LTD')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_OT_STATUS"
    ''' <summary>
    ''' Two status texts. ot_status is the only column supplied.
    ''' </summary>
    Public Shared Sub m_ot_status()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' There are two status texts only. The second shares its opening words 'PHACO WITH'
            ' with the P010 and P011 package names, but no column here or in the package tables
            ' links them. Any pairing would have to be made by comparing text.
            cmd.CommandText = "INSERT INTO m_ot_status ( ot_status) VALUES ( 'DOING WELL')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ot_status ( ot_status) VALUES ( 'PHACO WITH PC IOL')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_PACKAGE_LIST"
    ''' <summary>
    ''' package_code runs from P001 to P019, and m_package_price repeats these codes and names. A
    ''' code or name changed here must be changed in the matching price rows too.
    ''' </summary>
    Public Shared Sub m_package_list()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Codes run from P001 to P019 in insert order with no gap, three digits after the
            ' letter. m_package_price is filled by its own routine from its own literals and does
            ' not read this table, so its codes and names are typed copies, not lookups.
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P001', 'DOCTORS CHECK UP')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P002', 'RATINA CHECK UP')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P003', 'OCT')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P004', 'HFA')"
            cmd.ExecuteNonQuery()
            ' P005 and P009 have names where one begins with the other. LIKE on the shorter name
            ' returns both packages, and only the code or an exact name match separates them.
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P005', 'YAG LASER')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P006', 'FUNDUS PHOTO')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P007', 'B SCAN')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P008', 'OPTOM CHECK UP')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P009', 'YAG LASER PI')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P010', 'PHACO WITH ALOCON ACRY SOFT IQ')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P011', 'PHACO WITH RAYNER IOL')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P012', 'MICS WITH ALCON ULTRASERT PRELODED')"
            cmd.ExecuteNonQuery()
            ' m_services seeds this entry under a different spelling, so a text comparison between
            ' the two tables does not pair them. This table and m_package_price use the same
            ' spelling as each other.
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P013', 'COMPLIMERNTRY')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P014', 'REVIEW CHECK UP')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P015', 'PMT CHECK UP')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P016', 'POST OP CHECK UP')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P017', 'CATARACT SURGERY WITH INDIAN IOL')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P018', 'CATARACT SURGERY WITH FORIEGN IOL')"
            cmd.ExecuteNonQuery()
            ' The mixed case in this name is part of the value. It is repeated character for
            ' character in the P019 row of m_package_price, and a change to either must be made to
            ' both.
            cmd.CommandText = "INSERT INTO m_package_list ( package_code,package_name) VALUES ( 'P019', 'MICS WITH ALCON ultraSert uv IOL LENS')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_PACKAGE_PRICE"
    ''' <summary>
    ''' Prices are keyed by the package_code and package_name that m_package_list seeds.
    ''' package_code is not unique in this table. P017 has eight rows, from 1500 to 7500, and P018
    ''' has two, 10000 and 12500, so a lookup by code can return several prices.
    ''' </summary>
    Public Shared Sub m_package_price()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Twenty-seven rows cover nineteen codes. There is one row each for P001 to P016 and
            ' for P019, eight for P017 and two for P018, and 17 + 8 + 2 = 27. Each price is
            ' written as a quoted literal, like the other numeric-looking values in this class.
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P001', 'DOCTORS CHECK UP', '200')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P002', 'RATINA CHECK UP', '600')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P003', 'OCT', '900')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P004', 'HFA', '300')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P005', 'YAG LASER', '800')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P006', 'FUNDUS PHOTO', '300')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P007', 'B SCAN', '900')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P008', 'OPTOM CHECK UP', '100')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P009', 'YAG LASER PI', '900')"
            cmd.ExecuteNonQuery()
            ' P010 is priced at 22000 and P012 at 26000. Across the whole table the highest seeded
            ' price is 32000, for P019, and the lowest price above zero is 100, for P008.
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P010', 'PHACO WITH ALOCON ACRY SOFT IQ', '22000')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P011', 'PHACO WITH RAYNER IOL', '15000')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P012', 'MICS WITH ALCON ULTRASERT PRELODED', '26000')"
            cmd.ExecuteNonQuery()
            ' P013 to P016 are seeded with a price of '0'. Zero is a stored value here, not an absent
            ' one.
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P013', 'COMPLIMERNTRY', '0')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P014', 'REVIEW CHECK UP', '0')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P015', 'PMT CHECK UP', '0')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P016', 'POST OP CHECK UP', '0')"
            cmd.ExecuteNonQuery()
            ' The eight P017 prices are inserted as 3500, 1500, 5000, 6000, 7500, 2000, 2500 and
            ' 4200, which is not sorted order. A query with no ORDER BY guarantees no row order,
            ' so code that needs the lowest or highest P017 price has to ask for it with MIN, MAX
            ' or ORDER BY rather than take the first row returned.
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P017', 'CATARACT SURGERY WITH INDIAN IOL', '3500')"
            cmd.ExecuteNonQuery()
            ' Same code and name as the row above with a different price. The P017 rows differ only in
            ' price.
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P017', 'CATARACT SURGERY WITH INDIAN IOL', '1500')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P017', 'CATARACT SURGERY WITH INDIAN IOL', '5000')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P017', 'CATARACT SURGERY WITH INDIAN IOL', '6000')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P017', 'CATARACT SURGERY WITH INDIAN IOL', '7500')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P017', 'CATARACT SURGERY WITH INDIAN IOL', '2000')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P017', 'CATARACT SURGERY WITH INDIAN IOL', '2500')"
            cmd.ExecuteNonQuery()
            ' If price is held as text, string order and numeric order agree within P017, where
            ' all eight values have four digits, and within P018, where both have five. Across
            ' codes they differ: as text, '900' sorts after '22000', because '9' is greater than
            ' '2' at the first character.
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P017', 'CATARACT SURGERY WITH INDIAN IOL', '4200')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P018', 'CATARACT SURGERY WITH FORIEGN IOL', '10000')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P018', 'CATARACT SURGERY WITH FORIEGN IOL', '12500')"
            cmd.ExecuteNonQuery()
            ' P019 has a single price row, like P001 to P016, so a lookup by this code returns
            ' exactly one price.
            cmd.CommandText = "INSERT INTO m_package_price ( package_code,package_name,price) VALUES ( 'P019', 'MICS WITH ALCON ultraSert uv IOL LENS', '32000')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_PATIENT_TYPE"
    ''' <summary>
    ''' Five patient types, stored as upper-case text exactly as written.
    ''' </summary>
    Public Shared Sub m_patient_type()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Five values go in, starting with 'NEW'. The text 'TPA' is also a whole service name
            ' in m_services, but the two tables are seeded separately and share only the string.
            ' Nothing ties a patient type to a service.
            cmd.CommandText = "INSERT INTO m_patient_type ( patient_type) VALUES ( 'NEW')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_patient_type ( patient_type) VALUES ( 'REVIEW')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_patient_type ( patient_type) VALUES ( 'TPA')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_patient_type ( patient_type) VALUES ( 'REFFRAL')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_patient_type ( patient_type) VALUES ( 'CAMP')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_PAYMENT_MODE"
    ''' <summary>
    ''' Four payment modes, stored as upper-case text exactly as written.
    ''' </summary>
    Public Shared Sub m_payment_mode()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Four modes go in, each a single upper-case word. The seed gives no code column, so
            ' code that matches a stored mode against its own constant must use exactly these
            ' spellings.
            cmd.CommandText = "INSERT INTO m_payment_mode ( payment_mode) VALUES ( 'CASH')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_payment_mode ( payment_mode) VALUES ( 'CARD')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_payment_mode ( payment_mode) VALUES ( 'MEDICLAIM')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_payment_mode ( payment_mode) VALUES ( 'CHAQUE')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_SERVICES"
    ''' <summary>
    ''' Some service names match package names in m_package_list, but this table has no code or
    ''' price column. Nothing here links the two tables.
    ''' </summary>
    Public Shared Sub m_services()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Fourteen service names go in. Nine of them match a package_name in m_package_list
            ' exactly, among them 'DOCTORS CHECK UP', 'OCT' and 'YAG LASER'. The other five, 'OT',
            ' 'OPTICAL', 'TPA', the camp entry and the differently spelled complimentary entry,
            ' have no package with the same name.
            cmd.CommandText = "INSERT INTO m_services ( service_name) VALUES ( 'DOCTORS CHECK UP')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_services ( service_name) VALUES ( 'OCT')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_services ( service_name) VALUES ( 'HFA')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_services ( service_name) VALUES ( 'OT')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_services ( service_name) VALUES ( 'OPTICAL')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_services ( service_name) VALUES ( 'TPA')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_services ( service_name) VALUES ( 'YAG LASER')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_services ( service_name) VALUES ( 'RATINA CHECK UP')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_services ( service_name) VALUES ( 'OPTOM CHECK UP')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_services ( service_name) VALUES ( 'COMPLEMENTRY')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_services ( service_name) VALUES ( 'CAMP REFFER')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_services ( service_name) VALUES ( 'REVIEW CHECK UP')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_services ( service_name) VALUES ( 'POST OP CHECK UP')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_services ( service_name) VALUES ( 'PMT CHECK UP')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_SURGICAL_PROCEDURE"
    ''' <summary>
    ''' Six procedure texts, with 'OTHERS' as one entry in the same list.
    ''' </summary>
    Public Shared Sub m_surgical_procedure()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Six procedures go in, with 'OTHERS' last. Sorted by text, 'OTHERS' comes second,
            ' right after the 'MICS' entry. A list meant to keep it at the end must keep insert
            ' order or place it there separately.
            cmd.CommandText = "INSERT INTO m_surgical_procedure ( surgical_procedure) VALUES ( 'MICS With Foldable IOL Implantation')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_surgical_procedure ( surgical_procedure) VALUES ( 'PKE with Foldable IOL Implantation')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_surgical_procedure ( surgical_procedure) VALUES ( 'SICS with PCIOL Implantation')"
            cmd.ExecuteNonQuery()
            ' The slash with spaces around it is part of the text. This entry names two
            ' combinations in a single value, and it is stored and matched as one string.
            cmd.CommandText = "INSERT INTO m_surgical_procedure ( surgical_procedure) VALUES ( 'TRAB with PKE / SICS')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_surgical_procedure ( surgical_procedure) VALUES ( 'Pterygium Excision with Autografting')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_surgical_procedure ( surgical_procedure) VALUES ( 'OTHERS')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "t_employee_list"
    ''' <summary>
    ''' emp_id is a prefix plus a three-digit counter within that prefix. DOC001 and DOC002 are the
    ''' two doctors, and REF001 and REF002 are the two referrers. The prefix does not always echo
    ''' emp_group: the receptionist is EMP001. Every column other than emp_id, emp_group and
    ''' emp_name gets an empty string rather than NULL, including the three date columns.
    ''' </summary>
    Public Shared Sub t_employee_list()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Nine rows go in across seven emp_group values. The emp_id lengths differ: 'CSLR001'
            ' has seven characters and the others six. The counter therefore cannot be read at a
            ' fixed offset from the start of the id, but in every seeded id it is the last three
            ' characters.
            cmd.CommandText = "INSERT INTO t_employee_list ( emp_id,emp_group,emp_name,designation,address,city,email,contact_no,joining_date,date_of_birth,anniversary_date,remarks) VALUES ( 'DOC001', 'Doctor', 'Dr. Sample Doctor A', '', '', '', '', '', '', '', '', '')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO t_employee_list ( emp_id,emp_group,emp_name,designation,address,city,email,contact_no,joining_date,date_of_birth,anniversary_date,remarks) VALUES ( 'NUR001', 'Nurse', 'Sample Nurse', '', '', '', '', '', '', '', '', '')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO t_employee_list ( emp_id,emp_group,emp_name,designation,address,city,email,contact_no,joining_date,date_of_birth,anniversary_date,remarks) VALUES ( 'OPT001', 'Optometrist', 'Dr. Sample Optometrist', '', '', '', '', '', '', '', '', '')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO t_employee_list ( emp_id,emp_group,emp_name,designation,address,city,email,contact_no,joining_date,date_of_birth,anniversary_date,remarks) VALUES ( 'CSLR001', 'Counsellor', 'Sample Counsellor', '', '', '', '', '', '', '', '', '')"
            cmd.ExecuteNonQuery()
            ' Suppliers and referrers sit in this table beside staff. emp_group is the only column
            ' that tells them apart, because designation is an empty string in every seeded row.
            cmd.CommandText = "INSERT INTO t_employee_list ( emp_id,emp_group,emp_name,designation,address,city,email,contact_no,joining_date,date_of_birth,anniversary_date,remarks) VALUES ( 'SUP001', 'Supplier', 'Sample Supplier', '', '', '', '', '', '', '', '', '')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO t_employee_list ( emp_id,emp_group,emp_name,designation,address,city,email,contact_no,joining_date,date_of_birth,anniversary_date,remarks) VALUES ( 'REF001', 'Referrer', 'Dr. Sample Referrer A', '', '', '', '', '', '', '', '', '')"
            cmd.ExecuteNonQuery()
            ' The title in emp_name is written as 'Dr.' in REF001 and spelled out in this row. It
            ' is part of the name text and cannot be used to pick out referrers, which emp_group
            ' 'Referrer' does instead.
            cmd.CommandText = "INSERT INTO t_employee_list ( emp_id,emp_group,emp_name,designation,address,city,email,contact_no,joining_date,date_of_birth,anniversary_date,remarks) VALUES ( 'REF002', 'Referrer', 'Doctor Sample Referrer B', '', '', '', '', '', '', '', '', '')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO t_employee_list ( emp_id,emp_group,emp_name,designation,address,city,email,contact_no,joining_date,date_of_birth,anniversary_date,remarks) VALUES ( 'EMP001', 'Receptionist', 'Sample Receptionist', '', '', '', '', '', '', '', '', '')"
            cmd.ExecuteNonQuery()
            ' DOC002 is inserted last, after EMP001, so insert order does not follow emp_id order.
            ' Counting on from the highest DOC counter, the next doctor would be DOC003.
            cmd.CommandText = "INSERT INTO t_employee_list ( emp_id,emp_group,emp_name,designation,address,city,email,contact_no,joining_date,date_of_birth,anniversary_date,remarks) VALUES ( 'DOC002', 'Doctor', 'Dr. Sample Doctor B', '', '', '', '', '', '', '', '', '')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "m_ac_head"
    ''' <summary>
    ''' The letters A, B and C are the keys that m_ac_sub_head stores in its group_name column. The
    ''' group_name text here reappears there as head_name, so a rename must be made in both tables.
    ''' </summary>
    Public Shared Sub m_ac_head()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Each group_code is the first letter of its group_name: A, B and C. The three heads
            ' are coded in the same alphabetical order as their names.
            cmd.CommandText = "INSERT INTO m_ac_head ( group_code,group_name) VALUES ( 'A', 'Administrative Expenses')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ac_head ( group_code,group_name) VALUES ( 'B', 'Business Travel')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ac_head ( group_code,group_name) VALUES ( 'C', 'Computer Equipment')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "m_ac_sub_head"
    ''' <summary>
    ''' In this table group_name holds the head's letter code and head_name holds the head's full
    ''' name, both copied from m_ac_head. sub_head is that letter, a dot and a counter, so 'B.3' is
    ''' the third sub-head under B. Rows go in B first, then A, then C. The letter, not the insert
    ''' order, ties a sub-head to its head.
    ''' </summary>
    Public Shared Sub m_ac_sub_head()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Sixteen sub-heads go in: six under B, four under A and six under C. Counting on from
            ' each head's highest counter, the next free codes are A.5, B.7 and C.7.
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'B', 'Business Travel', 'B.1', 'Fuel')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'B', 'Business Travel', 'B.2', 'Parking/Tolls - Travel')"
            cmd.ExecuteNonQuery()
            ' If sub_head is sorted as text, a tenth entry under one head would break numeric
            ' order. 'B.10' sorts before 'B.2', because '1' comes before '2' at the first
            ' differing character.
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'B', 'Business Travel', 'B.3', 'Car Rental')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'B', 'Business Travel', 'B.4', 'Rail/Train')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'B', 'Business Travel', 'B.5', 'Hotel')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'B', 'Business Travel', 'B.6', 'Individual Breakfast')"
            cmd.ExecuteNonQuery()
            ' 'Individual Breakfast' is also seeded under B as B.6. A sub-head name is unique only
            ' together with its head.
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'A', 'Administrative Expenses', 'A.1', 'Individual Breakfast')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'A', 'Administrative Expenses', 'A.2', 'Individual Dinner')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'A', 'Administrative Expenses', 'A.3', 'Individual Lunch')"
            cmd.ExecuteNonQuery()
            ' 'Miscellaneous-Other' under A and 'Miscellaneous Utilities' under C share a first
            ' word but are separate sub-heads. sub_head or group_name tells them apart, while a
            ' search on the first word of sub_head_name returns both.
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'A', 'Administrative Expenses', 'A.4', 'Miscellaneous-Other')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'C', 'Computer Equipment', 'C.1', 'Printing')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'C', 'Computer Equipment', 'C.2', 'Printer Ink')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'C', 'Computer Equipment', 'C.3', 'Printing Paper')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'C', 'Computer Equipment', 'C.4', 'Miscellaneous Utilities')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'C', 'Computer Equipment', 'C.5', 'Data Processing Service')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_ac_sub_head ( group_name,head_name,sub_head,sub_head_name) VALUES ( 'C', 'Computer Equipment', 'C.6', 'Software Maintenance Contracts')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "m_expenses"
    ''' <summary>
    ''' Ten expense names stored as free text. Nothing in this routine links them to the account
    ''' heads or sub-heads.
    ''' </summary>
    Public Shared Sub m_expenses()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Ten expense texts go in. The slash here has a space on each side, while the fifth
            ' entry has a space only before its slash. Each text is stored exactly as typed, so an
            ' exact match must reproduce the same spacing.
            cmd.CommandText = "INSERT INTO m_expenses ( expenses) VALUES ( 'TEA / COFIEE')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_expenses ( expenses) VALUES ( 'FUEL')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_expenses ( expenses) VALUES ( 'ENTERTAINMENT')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_expenses ( expenses) VALUES ( 'CHARITABLE GIVING')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_expenses ( expenses) VALUES ( 'AUTO /TRANSPORTATION')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_expenses ( expenses) VALUES ( 'HOUSEHOLD MAINTENANCE')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_expenses ( expenses) VALUES ( 'MISCELLANEOUS')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_expenses ( expenses) VALUES ( 'MEALS')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_expenses ( expenses) VALUES ( 'GIFTS')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_expenses ( expenses) VALUES ( 'DECORATIONS')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "m_miscellaneous_group"
    ''' <summary>
    ''' allow_sale is stored as the text 'No' for every seeded group, not as a boolean value.
    ''' </summary>
    Public Shared Sub m_miscellaneous_group()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Eight groups go in, each with allow_sale 'No'. m_miscellaneous_items lists its items
            ' group by group in this same order, with 12, 13, 23, 5, 4, 4, 6 and 12 items
            ' respectively.
            cmd.CommandText = "INSERT INTO m_miscellaneous_group ( group_name,allow_sale) VALUES ( 'Eye OPD Set', 'No')"
            cmd.ExecuteNonQuery()
            ' The dash in this name is an en dash, not a hyphen. m_miscellaneous_items repeats the
            ' name character for character. Retyping it, or saving the file in an encoding that loses
            ' the character, leaves those items without a matching group name.
            cmd.CommandText = "INSERT INTO m_miscellaneous_group ( group_name,allow_sale) VALUES ( 'Operation Theater Set – Major', 'No')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_group ( group_name,allow_sale) VALUES ( 'Cataract Extraction', 'No')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_group ( group_name,allow_sale) VALUES ( 'Chalazion operation', 'No')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_group ( group_name,allow_sale) VALUES ( 'Pterygium operation', 'No')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_group ( group_name,allow_sale) VALUES ( 'Foreign body Removal', 'No')"
            cmd.ExecuteNonQuery()
            ' The ' / ' in this name is part of the group text. m_miscellaneous_items repeats it
            ' exactly, spaces included, in each of the group's six item rows.
            cmd.CommandText = "INSERT INTO m_miscellaneous_group ( group_name,allow_sale) VALUES ( 'Enucleasion / Evisceration', 'No')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_group ( group_name,allow_sale) VALUES ( 'DCR set', 'No')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "m_miscellaneous_items"
    ''' <summary>
    ''' group_name must equal a name seeded by m_miscellaneous_group. serial restarts at 1 in each
    ''' group. item_code is a group prefix plus a two-digit counter that follows serial; for
    ''' example, serial 7 in 'Cataract Extraction' is CTE07.
    ''' </summary>
    Public Shared Sub m_miscellaneous_items()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Seventy-nine items go in across the eight groups. Each group's serials start at 1
            ' and run without a gap up to its item count, so the next serial in a group is its
            ' count plus one. For example, 'Cataract Extraction' has 23 items, so its next serial
            ' is 24, with item_code CTE24.
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Eye OPD Set', '1', 'EYEOPD01', 'Slit Lamp')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Eye OPD Set', '2', 'EYEOPD02', 'Tourch')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Eye OPD Set', '3', 'EYEOPD03', 'Applanation Tonometer')"
            cmd.ExecuteNonQuery()
            ' This row carries item_code EYEOPD02, the same code as serial 2 in this group. item_code
            ' is therefore not unique in the seeded rows, while group_name together with serial is.
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Eye OPD Set', '4', 'EYEOPD02', 'Keratometer')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Eye OPD Set', '5', 'EYEOPD05', 'Indirect Opthalmoscope')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Eye OPD Set', '6', 'EYEOPD06', 'Maddox Rod')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Eye OPD Set', '7', 'EYEOPD07', 'Maddox Wing')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Eye OPD Set', '8', 'EYEOPD08', 'Diplopia Goggles')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Eye OPD Set', '9', 'EYEOPD09', 'Gonioscope')"
            cmd.ExecuteNonQuery()
            ' Serial 10 is the first with two digits, giving EYEOPD10 without any padding. The
            ' one-digit serials are written with a leading zero in item_code, as in EYEOPD05. Two
            ' digits cover serials up to 99 per group.
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Eye OPD Set', '10', 'EYEOPD10', 'Placido disc')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Eye OPD Set', '11', 'EYEOPD11', 'Prism Bar')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Eye OPD Set', '12', 'EYEOPD12', 'Schlolz tonometer')"
            cmd.ExecuteNonQuery()
            ' Same en dash as the group name seeded by m_miscellaneous_group. The two must stay
            ' identical.
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Operation Theater Set – Major', '1', 'OTSM01', 'Operating microscope with TV unit with Camera')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Operation Theater Set – Major', '2', 'OTSM02', 'Cryo unit')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Operation Theater Set – Major', '3', 'OTSM03', 'Cataract unit')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Operation Theater Set – Major', '4', 'OTSM04', 'Glaucoma set')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Operation Theater Set – Major', '5', 'OTSM05', 'Entropian set')"
            cmd.ExecuteNonQuery()
            ' This item name ends with a space inside the quotes, as do the next row and the
            ' keratome row at serial 23 of 'Cataract Extraction'. The space is stored as part of
            ' each name.
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Operation Theater Set – Major', '6', 'OTSM06', 'Enucleation set ')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Operation Theater Set – Major', '7', 'OTSM07', 'Evisceration set ')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Operation Theater Set – Major', '8', 'OTSM08', 'Squint set')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Operation Theater Set – Major', '9', 'OTSM09', 'General Ophthalmic equipment')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Operation Theater Set – Major', '10', 'OTSM10', 'Operating Microscope')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Operation Theater Set – Major', '11', 'OTSM11', 'Sterilization Instrument box or Tray')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Operation Theater Set – Major', '12', 'OTSM12', 'Phaco Machine')"
            cmd.ExecuteNonQuery()
            ' 'DCR set' is seeded both as an item in this group and as a group of its own, with its
            ' own items.
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Operation Theater Set – Major', '13', 'OTSM13', 'DCR set')"
            cmd.ExecuteNonQuery()
            ' 'Eye speculum' is an item in three groups and 'Fixation forceps' in four, starting
            ' with this one. item_name alone therefore does not identify an item.
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '1', 'CTE01', 'Eye speculum')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '2', 'CTE02', 'Fixation forceps')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '3', 'CTE03', 'Moor field clump')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '4', 'CTE04', 'Spring scissor')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '5', 'CTE05', 'Rajor and fragment holder')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '6', 'CTE06', 'Cap Sulotome / Capsulorrhesis forceps')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '7', 'CTE07', 'Lens expressors')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '8', 'CTE08', 'Irrigation / aspiration canula')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '9', 'CTE09', 'Iris repositors')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '10', 'CTE10', 'Lens holder and introducer')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '11', 'CTE11', 'Mc Pherson forceps')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '12', 'CTE12', 'Lister hook')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '13', 'CTE13', 'Vannus Scissor')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '14', 'CTE14', 'Plane Lens dialor')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '15', 'CTE15', 'Barrque needle holder o/c')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '16', 'CTE16', 'Hydrodissection cannula')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '17', 'CTE17', 'Irrigating Veltis')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '18', 'CTE18', 'Towel Clip / Mosquito forceps')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '19', 'CTE19', 'Silk Kock needle holder')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '20', 'CTE20', 'Crescent Knife')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '21', 'CTE21', 'Keratome')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '22', 'CTE22', '15 side port knife')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Cataract Extraction', '23', 'CTE23', '5.1 size Keratome ')"
            cmd.ExecuteNonQuery()
            ' Group prefixes differ in length, from three letters such as CTE, FBR and DCR up to
            ' six in EYEOPD. The two-digit counter is always the last two characters of item_code,
            ' never a fixed position from the start.
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Chalazion operation', '1', 'CHLZ01', 'Chalazion clump')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Chalazion operation', '2', 'CHLZ02', 'Razor Blade fragment holder')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Chalazion operation', '3', 'CHLZ03', 'Chalazion scoop')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Chalazion operation', '4', 'CHLZ04', 'Scissor (Straight + Curved)')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Chalazion operation', '5', 'CHLZ05', 'BP Handle with BP Knife')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Pterygium operation', '1', 'PTRG01', 'Eye speculum')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Pterygium operation', '2', 'PTRG02', 'Fixation forceps')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Pterygium operation', '3', 'PTRG03', 'Razor blade fragment holder')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Pterygium operation', '4', 'PTRG04', 'Thermal cautery')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Foreign body Removal', '1', 'FBR01', 'Eye speculum')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Foreign body Removal', '2', 'FBR02', 'Fixation forceps')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Foreign body Removal', '3', 'FBR03', 'Hand magnet')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Foreign body Removal', '4', 'FBR04', '26-G Needle')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Enucleasion / Evisceration', '1', 'ENUV01', 'Eye speculum (Universal)')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Enucleasion / Evisceration', '2', 'ENUV02', 'Fixation forceps')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Enucleasion / Evisceration', '3', 'ENUV03', 'Spring scissor')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Enucleasion / Evisceration', '4', 'ENUV04', 'Squint hook')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Enucleasion / Evisceration', '5', 'ENUV05', 'Enucleation scissor')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'Enucleasion / Evisceration', '6', 'ENUV06', 'Evisceration scoop')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'DCR set', '1', 'DCR01', 'Mullars Retractor')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'DCR set', '2', 'DCR02', 'Cats Paw (Small Size)')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'DCR set', '3', 'DCR03', 'BP Blade Handle')"
            cmd.ExecuteNonQuery()
            ' In this row 'Scissor' has a capital S, while the same item in 'Cataract Extraction'
            ' and 'Enucleasion / Evisceration' is written in lower case. The stored values differ
            ' by that one letter's case.
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'DCR set', '4', 'DCR04', 'Spring Scissor')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'DCR set', '5', 'DCR05', 'Sac Retractor')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'DCR set', '6', 'DCR06', 'Bone Nibbler')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'DCR set', '7', 'DCR07', 'Punch Forceps')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'DCR set', '8', 'DCR08', 'Small Artery Forceps')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'DCR set', '9', 'DCR09', 'Bone Trephine')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'DCR set', '10', 'DCR10', 'Lacrimal Probe')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'DCR set', '11', 'DCR11', 'Punctum Dilator')"
            cmd.ExecuteNonQuery()
            ' DCR12 is the last item. Its group, 'DCR set', is also the last group that
            ' m_miscellaneous_group inserts.
            cmd.CommandText = "INSERT INTO m_miscellaneous_items ( group_name,serial,item_code,item_name) VALUES ( 'DCR set', '12', 'DCR12', 'Periosteal Elevator')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            cn.Close()
        End Try
    End Sub
#End Region
#Region "M_USER_ROLE"
    ''' <summary>
    ''' Five role names. role_name is the only column supplied.
    ''' </summary>
    Public Shared Sub m_user_role()
        Dim cmd As New SqlCeCommand
        cmd.Connection = cn
        cn.Open()
        Try
            ' Five roles go in: Admin, Manager, Receptionist, Accountant and DEO. 'Receptionist'
            ' is also an emp_group value in t_employee_list, but the two tables are seeded
            ' separately and share only the text.
            cmd.CommandText = "INSERT INTO m_user_role ( role_name) VALUES ( 'Admin')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_user_role ( role_name) VALUES ( 'Manager')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_user_role ( role_name) VALUES ( 'Receptionist')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_user_role ( role_name) VALUES ( 'Accountant')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO m_user_role ( role_name) VALUES ( 'DEO')"
            cmd.ExecuteNonQuery()
        Finally
            cmd.Dispose()
            ' Like each of the 24 routines in this class, this one leaves cn closed. Running all
            ' of them in turn opens and closes cn 24 times, once per routine, and each routine's
            ' rows are in place before the next routine opens cn again.
            cn.Close()
        End Try
    End Sub
#End Region
End Class
