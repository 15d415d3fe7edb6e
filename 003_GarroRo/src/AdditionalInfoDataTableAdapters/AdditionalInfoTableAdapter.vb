' Builds the SqlDataAdapter that moves rows of the AdditionalInfo table between SQL Server and the
' dataset table of the same name. A table mapping routes result columns by name, and three
' parameterised text commands handle the rows the adapter finds Added, Modified or Deleted. Each
' parameter names a source column and a row version, so at Update time the adapter fills it from
' the DataRow being processed: Current values for what is written and Original values for what is
' checked. Delete and update act only while all 71 columns still hold the values last read, and
' insert and update each end with a SELECT that copies the stored row back into the DataRow.
' InitAdapter replaces _adapter wholesale and reads Me.Connection once, so the three commands keep
' the connection object they are given here.
Namespace AdditionalInfoDataTableAdapters
    
    Partial Public Class AdditionalInfoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Sets up _adapter for the AdditionalInfo table: one table mapping and the delete, insert
        ''' and update commands. Each call builds a new SqlDataAdapter, so anything set on the
        ''' previous one is dropped. The commands are bound to Me.Connection as it is at the time of
        ''' this call. DebuggerNonUserCode makes the debugger step over this method when only user
        ''' code is debugged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            ' The adapter is created first because the mapping and the three commands below attach
            ' to this instance. Every following line reads _adapter again.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' A single mapping covers the whole table. All 71 columns are added to it before it is
            ' handed to the adapter.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name a data adapter gives the first result set when no source table
            ' is named. Matching that name is what routes filled rows into AdditionalInfo. Under
            ' any other name they would go to a table called "Table".
            tableMapping.SourceTable = "Table"
            ' Must equal the name of the typed table in the dataset, or the mapping points at a
            ' table that does not exist there.
            tableMapping.DataSetTable = "AdditionalInfo"
            ' Each pair is the source column, then the dataset column. Every parameter below names
            ' its source column by the first of these, and the adapter finds the row value through
            ' this mapping. Renaming only the dataset side keeps the commands working. Renaming
            ' the source side also means changing every parameter that names it. Under the
            ' adapter's default MissingMappingAction of Passthrough, an unlisted column still
            ' arrives under its own name, so a mapping matters most where the two names differ.
            ' Ser comes back from fills and from both refresh SELECTs, so it is mapped even though
            ' no insert sets it.
            tableMapping.ColumnMappings.Add("Ser", "Ser")
            ' These four are the only columns outside the numbered slots. In the delete and update
            ' checks they are treated as nullable, like every column except Ser.
            tableMapping.ColumnMappings.Add("TableName", "TableName")
            ' TableKey takes no part in finding the row despite its name. Delete and update locate
            ' the row by Ser and use TableKey only in the all-columns check, where it has its own
            ' IsNull and Original pair.
            tableMapping.ColumnMappings.Add("TableKey", "TableKey")
            ' KeyType is mapped like every other column. ColumnMappings.Add rejects a second
            ' mapping for a source name that is already present, so a duplicated line here fails
            ' while InitAdapter runs, not later during a fill or an update.
            tableMapping.ColumnMappings.Add("KeyType", "KeyType")
            ' TableDesc ends the four descriptive columns. Each non-key column occurs in fourteen
            ' places in this method: this mapping; the delete WHERE text and its two parameters;
            ' the insert column list, VALUES list, parameter and refresh SELECT; and the update
            ' SET text, WHERE text, refresh SELECT and three parameters. A rename or a new column
            ' has to reach all fourteen.
            tableMapping.ColumnMappings.Add("TableDesc", "TableDesc")
            ' IsSelected flags for the Dsc slots. Every IsSelected column is bound as
            ' SqlDbType.Char in all three commands.
            tableMapping.ColumnMappings.Add("IsSelectedDsc1", "IsSelectedDsc1")
            ' Dsc flag slot 2. The SQL text fixes the number of slots as much as these mappings
            ' do. Each slot has its own column, SET entry and WHERE clause, so a sixth slot would
            ' need new SQL in all three commands as well as a new mapping.
            tableMapping.ColumnMappings.Add("IsSelectedDsc2", "IsSelectedDsc2")
            ' Dsc flag slot 3. The mapping name, the parameter names built from it and the
            ' bracketed column name in each SQL statement must all refer to the same column for
            ' the value to reach the right place.
            tableMapping.ColumnMappings.Add("IsSelectedDsc3", "IsSelectedDsc3")
            ' Slot 4 closes the first run of Dsc flags. IsSelectedDsc5 is mapped later, together
            ' with the other slot 5 columns.
            tableMapping.ColumnMappings.Add("IsSelectedDsc4", "IsSelectedDsc4")
            ' IsSelected flags for the Num slots, bound as Char like the other IsSelected columns.
            tableMapping.ColumnMappings.Add("IsSelectedNum1", "IsSelectedNum1")
            ' Num flag slot 2. Flags are part of the concurrency check. A flag changed by another
            ' session therefore blocks this session's update of the row, even when only text
            ' columns were edited here.
            tableMapping.ColumnMappings.Add("IsSelectedNum2", "IsSelectedNum2")
            tableMapping.ColumnMappings.Add("IsSelectedNum3", "IsSelectedNum3")
            ' Slot 4 of the Num flags. IsSelectedNum5 follows later in the slot 5 group.
            tableMapping.ColumnMappings.Add("IsSelectedNum4", "IsSelectedNum4")
            ' IsSelected flags for the Dat slots. The names end in Dat here but in Date for the
            ' matching Lbl and Txt columns. Each name must be used exactly as it stands in the SQL
            ' text and parameters.
            tableMapping.ColumnMappings.Add("IsSelectedDat1", "IsSelectedDat1")
            ' Dat flag slot 2. A mapping written as IsSelectedDate2 would point at a name that no
            ' query returns. IsSelectedDat2 would then reach the dataset under its own name
            ' through the default Passthrough rather than through an entry here.
            tableMapping.ColumnMappings.Add("IsSelectedDat2", "IsSelectedDat2")
            tableMapping.ColumnMappings.Add("IsSelectedDat3", "IsSelectedDat3")
            ' Slot 4 of the Dat flags. Slot 5 is IsSelectedDat5, mapped further down.
            tableMapping.ColumnMappings.Add("IsSelectedDat4", "IsSelectedDat4")
            ' Lbl columns are bound as VarChar throughout, including LblNum and LblDate. Only the
            ' Txt columns carry typed number and date values.
            tableMapping.ColumnMappings.Add("LblDsc1", "LblDsc1")
            ' Label slot 2 of the Dsc group. Labels are checked like data columns. Two sessions
            ' that each rename a different label of the same row still conflict, and the second
            ' one to save affects zero rows.
            tableMapping.ColumnMappings.Add("LblDsc2", "LblDsc2")
            tableMapping.ColumnMappings.Add("LblDsc3", "LblDsc3")
            tableMapping.ColumnMappings.Add("LblDsc4", "LblDsc4")
            ' LblNum1 holds text even though it belongs to a number slot. The number itself for
            ' that slot is TxtNum1.
            tableMapping.ColumnMappings.Add("LblNum1", "LblNum1")
            tableMapping.ColumnMappings.Add("LblNum2", "LblNum2")
            tableMapping.ColumnMappings.Add("LblNum3", "LblNum3")
            tableMapping.ColumnMappings.Add("LblNum4", "LblNum4")
            ' LblDate1 labels date slot 1. The same slot's value is TxtDate1 and its flag is
            ' IsSelectedDat1, so three different spellings name one slot.
            tableMapping.ColumnMappings.Add("LblDate1", "LblDate1")
            tableMapping.ColumnMappings.Add("LblDate2", "LblDate2")
            tableMapping.ColumnMappings.Add("LblDate3", "LblDate3")
            ' Last of the twelve labels for slots 1 to 4. LblDsc5, LblNum5 and LblDate5 are mapped
            ' after the LongDsc block.
            tableMapping.ColumnMappings.Add("LblDate4", "LblDate4")
            ' TxtDsc values are VarChar. Text is sent in the database code page, and characters it
            ' cannot represent do not survive the round trip.
            tableMapping.ColumnMappings.Add("TxtDsc1", "TxtDsc1")
            ' TxtDsc2. An empty string and DBNull are different originals. An original of '' sends
            ' @IsNull_TxtDsc2 = 0 and requires [TxtDsc2] = ''. A DBNull original sends 1 and
            ' requires the stored column to be NULL.
            tableMapping.ColumnMappings.Add("TxtDsc2", "TxtDsc2")
            tableMapping.ColumnMappings.Add("TxtDsc3", "TxtDsc3")
            ' TxtDsc4 is the last short text value before the number values begin.
            tableMapping.ColumnMappings.Add("TxtDsc4", "TxtDsc4")
            ' TxtNum values are bound as Decimal with precision 25 and scale 0 in every command.
            tableMapping.ColumnMappings.Add("TxtNum1", "TxtNum1")
            ' TxtNum2. A declared precision of 25 allows whole numbers up to
            ' 9,999,999,999,999,999,999,999,999, which is inside the range of .NET Decimal, so a
            ' value such as 1234567890123 passes unchanged.
            tableMapping.ColumnMappings.Add("TxtNum2", "TxtNum2")
            ' TxtNum3. Zero and DBNull are distinct originals. Zero sends @IsNull_TxtNum3 = 0 and
            ' requires [TxtNum3] = 0. DBNull sends 1 and requires NULL, so a missing number is
            ' never treated as zero.
            tableMapping.ColumnMappings.Add("TxtNum3", "TxtNum3")
            tableMapping.ColumnMappings.Add("TxtNum4", "TxtNum4")
            ' TxtDate values are bound as SqlDbType.DateTime, the SQL datetime type, in every
            ' command.
            tableMapping.ColumnMappings.Add("TxtDate1", "TxtDate1")
            ' TxtDate2. The SQL datetime range begins in the year 1753. An earlier DateTime in
            ' this column can be neither written nor sent as an original.
            tableMapping.ColumnMappings.Add("TxtDate2", "TxtDate2")
            ' TxtDate3. Rounding on write, worked through: 10:00:00.998 is stored as 10:00:00.997,
            ' and 23:59:59.999 rolls over to midnight of the next day. The refresh SELECTs bring
            ' the stored value back, not the one sent.
            tableMapping.ColumnMappings.Add("TxtDate3", "TxtDate3")
            tableMapping.ColumnMappings.Add("TxtDate4", "TxtDate4")
            ' The LongDsc set has only two slots, each with its own flag, value and label. Its
            ' value and label columns are VarChar like the short ones.
            tableMapping.ColumnMappings.Add("IsSelectedLongDsc1", "IsSelectedLongDsc1")
            ' Second LongDsc flag. The LongDsc block stops at two slots, and no command refers to
            ' a third.
            tableMapping.ColumnMappings.Add("IsSelectedLongDsc2", "IsSelectedLongDsc2")
            ' TxtLongDsc1. An updated row carries this value twice: once from Current for SET and
            ' once from Original for the WHERE check. A long text therefore roughly doubles the
            ' data sent for each update.
            tableMapping.ColumnMappings.Add("TxtLongDsc1", "TxtLongDsc1")
            tableMapping.ColumnMappings.Add("TxtLongDsc2", "TxtLongDsc2")
            ' Labels of the two long slots. Here the labels follow the values, whereas the
            ' numbered groups list labels before values. The order has no effect, but it matters
            ' when reading this list against the SQL text.
            tableMapping.ColumnMappings.Add("LblLongDsc1", "LblLongDsc1")
            tableMapping.ColumnMappings.Add("LblLongDsc2", "LblLongDsc2")
            ' Slot 5 of the Dsc, Num and Dat groups is listed after the LongDsc columns. Mappings,
            ' SQL text and parameters are all matched by name, so this order has no effect on
            ' behaviour.
            tableMapping.ColumnMappings.Add("IsSelectedDsc5", "IsSelectedDsc5")
            ' Num flag for slot 5. The slot 5 columns are bound exactly like their slot 1 to 4
            ' siblings in all three commands.
            tableMapping.ColumnMappings.Add("IsSelectedNum5", "IsSelectedNum5")
            tableMapping.ColumnMappings.Add("IsSelectedDat5", "IsSelectedDat5")
            ' Slot 5 labels, VarChar like every other label.
            tableMapping.ColumnMappings.Add("LblDsc5", "LblDsc5")
            tableMapping.ColumnMappings.Add("LblNum5", "LblNum5")
            tableMapping.ColumnMappings.Add("LblDate5", "LblDate5")
            ' Slot 5 short text value, VarChar like TxtDsc1 to TxtDsc4.
            tableMapping.ColumnMappings.Add("TxtDsc5", "TxtDsc5")
            ' TxtNum5 keeps the Decimal binding with precision 25 and scale 0 used for slots 1 to
            ' 4.
            tableMapping.ColumnMappings.Add("TxtNum5", "TxtNum5")
            ' TxtDate5 keeps the datetime binding, with its lower bound in 1753 and its rounding
            ' to about 1/300 second.
            tableMapping.ColumnMappings.Add("TxtDate5", "TxtDate5")
            ' Flg slots have their own IsSelected flag, label and value columns, five of each.
            tableMapping.ColumnMappings.Add("IsSelectedFlg1", "IsSelectedFlg1")
            ' Flg flags 2 to 5. The Flg group keeps all five slots side by side, unlike the Dsc,
            ' Num and Dat groups, whose fifth slot is listed apart.
            tableMapping.ColumnMappings.Add("IsSelectedFlg2", "IsSelectedFlg2")
            tableMapping.ColumnMappings.Add("IsSelectedFlg3", "IsSelectedFlg3")
            tableMapping.ColumnMappings.Add("IsSelectedFlg4", "IsSelectedFlg4")
            tableMapping.ColumnMappings.Add("IsSelectedFlg5", "IsSelectedFlg5")
            ' Flg labels 1 to 5, VarChar in every command.
            tableMapping.ColumnMappings.Add("LblFlg1", "LblFlg1")
            tableMapping.ColumnMappings.Add("LblFlg2", "LblFlg2")
            tableMapping.ColumnMappings.Add("LblFlg3", "LblFlg3")
            tableMapping.ColumnMappings.Add("LblFlg4", "LblFlg4")
            tableMapping.ColumnMappings.Add("LblFlg5", "LblFlg5")
            ' TxtFlg values are bound as Char, like the IsSelected columns, not as a bit type.
            tableMapping.ColumnMappings.Add("TxtFlg1", "TxtFlg1")
            tableMapping.ColumnMappings.Add("TxtFlg2", "TxtFlg2")
            tableMapping.ColumnMappings.Add("TxtFlg3", "TxtFlg3")
            tableMapping.ColumnMappings.Add("TxtFlg4", "TxtFlg4")
            ' TxtFlg5 completes the 71 mappings. The three commands below reference these source
            ' columns and no others.
            tableMapping.ColumnMappings.Add("TxtFlg5", "TxtFlg5")
            ' Registers the mapping on the new adapter. A fill relies on it to place results in
            ' AdditionalInfo. Update relies on it to resolve each parameter's source column to a
            ' dataset column.
            Me._adapter.TableMappings.Add(tableMapping)
            ' Delete runs for rows marked Deleted when the adapter's Update is called. It is
            ' written as a concurrency check over all 71 columns, not as a delete by key alone.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Bound to the connection current at this call, like the insert and update commands
            ' below.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' The row is deleted only if every column still holds the value it had when the row
            ' was read. In SQL a comparison with NULL is never true, so each nullable column is
            ' tested twice. When @IsNull_X is 1, the first branch requires the column to still be
            ' NULL. Otherwise the second branch requires it to equal @Original_X. If another
            ' session changed any column, no row matches and zero rows are affected.
            ' DataAdapter.Update then raises DBConcurrencyException, or marks the row in error
            ' when ContinueUpdateOnError is set, and nothing is deleted. Ser is compared with
            ' plain = and has no IsNull flag.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AdditionalInfo] WHERE (([Ser] = @Original_Ser) AND ((@IsNull_TableNa"& _ 
                "me = 1 AND [TableName] IS NULL) OR ([TableName] = @Original_TableName)) AND ((@I"& _ 
                "sNull_TableKey = 1 AND [TableKey] IS NULL) OR ([TableKey] = @Original_TableKey))"& _ 
                " AND ((@IsNull_KeyType = 1 AND [KeyType] IS NULL) OR ([KeyType] = @Original_KeyT"& _ 
                "ype)) AND ((@IsNull_TableDesc = 1 AND [TableDesc] IS NULL) OR ([TableDesc] = @Or"& _ 
                "iginal_TableDesc)) AND ((@IsNull_IsSelectedDsc1 = 1 AND [IsSelectedDsc1] IS NULL"& _ 
                ") OR ([IsSelectedDsc1] = @Original_IsSelectedDsc1)) AND ((@IsNull_IsSelectedDsc2"& _ 
                " = 1 AND [IsSelectedDsc2] IS NULL) OR ([IsSelectedDsc2] = @Original_IsSelectedDs"& _ 
                "c2)) AND ((@IsNull_IsSelectedDsc3 = 1 AND [IsSelectedDsc3] IS NULL) OR ([IsSelect"& _ 
                "edDsc3] = @Original_IsSelectedDsc3)) AND ((@IsNull_IsSelectedDsc4 = 1 AND [IsSele"& _ 
                "ctedDsc4] IS NULL) OR ([IsSelectedDsc4] = @Original_IsSelectedDsc4)) AND ((@IsNul"& _ 
                "l_IsSelectedNum1 = 1 AND [IsSelectedNum1] IS NULL) OR ([IsSelectedNum1] = @Origin"& _ 
                "al_IsSelectedNum1)) AND ((@IsNull_IsSelectedNum2 = 1 AND [IsSelectedNum2] IS NULL"& _ 
                ") OR ([IsSelectedNum2] = @Original_IsSelectedNum2)) AND ((@IsNull_IsSelectedNum3"& _ 
                " = 1 AND [IsSelectedNum3] IS NULL) OR ([IsSelectedNum3] = @Original_IsSelectedNu"& _ 
                "m3)) AND ((@IsNull_IsSelectedNum4 = 1 AND [IsSelectedNum4] IS NULL) OR ([IsSelect"& _ 
                "edNum4] = @Original_IsSelectedNum4)) AND ((@IsNull_IsSelectedDat1 = 1 AND [IsSele"& _ 
                "ctedDat1] IS NULL) OR ([IsSelectedDat1] = @Original_IsSelectedDat1)) AND ((@IsNul"& _ 
                "l_IsSelectedDat2 = 1 AND [IsSelectedDat2] IS NULL) OR ([IsSelectedDat2] = @Origin"& _ 
                "al_IsSelectedDat2)) AND ((@IsNull_IsSelectedDat3 = 1 AND [IsSelectedDat3] IS NULL"& _ 
                ") OR ([IsSelectedDat3] = @Original_IsSelectedDat3)) AND ((@IsNull_IsSelectedDat4"& _ 
                " = 1 AND [IsSelectedDat4] IS NULL) OR ([IsSelectedDat4] = @Original_IsSelectedDat"& _ 
                "4)) AND ((@IsNull_LblDsc1 = 1 AND [LblDsc1] IS NULL) OR ([LblDsc1] = @Original_Lb"& _ 
                "lDsc1)) AND ((@IsNull_LblDsc2 = 1 AND [LblDsc2] IS NULL) OR ([LblDsc2] = @Origina"& _ 
                "l_LblDsc2)) AND ((@IsNull_LblDsc3 = 1 AND [LblDsc3] IS NULL) OR ([LblDsc3] = @Ori"& _ 
                "ginal_LblDsc3)) AND ((@IsNull_LblDsc4 = 1 AND [LblDsc4] IS NULL) OR ([LblDsc4] = "& _ 
                "@Original_LblDsc4)) AND ((@IsNull_LblNum1 = 1 AND [LblNum1] IS NULL) OR ([LblNum1"& _ 
                "] = @Original_LblNum1)) AND ((@IsNull_LblNum2 = 1 AND [LblNum2] IS NULL) OR ([Lbl"& _ 
                "Num2] = @Original_LblNum2)) AND ((@IsNull_LblNum3 = 1 AND [LblNum3] IS NULL) OR ("& _ 
                "[LblNum3] = @Original_LblNum3)) AND ((@IsNull_LblNum4 = 1 AND [LblNum4] IS NULL) "& _ 
                "OR ([LblNum4] = @Original_LblNum4)) AND ((@IsNull_LblDate1 = 1 AND [LblDate1] IS "& _ 
                "NULL) OR ([LblDate1] = @Original_LblDate1)) AND ((@IsNull_LblDate2 = 1 AND [LblDa"& _ 
                "te2] IS NULL) OR ([LblDate2] = @Original_LblDate2)) AND ((@IsNull_LblDate3 = 1 AN"& _ 
                "D [LblDate3] IS NULL) OR ([LblDate3] = @Original_LblDate3)) AND ((@IsNull_LblDate"& _ 
                "4 = 1 AND [LblDate4] IS NULL) OR ([LblDate4] = @Original_LblDate4)) AND ((@IsNull"& _ 
                "_TxtDsc1 = 1 AND [TxtDsc1] IS NULL) OR ([TxtDsc1] = @Original_TxtDsc1)) AND ((@Is"& _ 
                "Null_TxtDsc2 = 1 AND [TxtDsc2] IS NULL) OR ([TxtDsc2] = @Original_TxtDsc2)) AND ("& _ 
                "(@IsNull_TxtDsc3 = 1 AND [TxtDsc3] IS NULL) OR ([TxtDsc3] = @Original_TxtDsc3)) "& _ 
                "AND ((@IsNull_TxtDsc4 = 1 AND [TxtDsc4] IS NULL) OR ([TxtDsc4] = @Original_TxtDsc"& _ 
                "4)) AND ((@IsNull_TxtNum1 = 1 AND [TxtNum1] IS NULL) OR ([TxtNum1] = @Original_Tx"& _ 
                "tNum1)) AND ((@IsNull_TxtNum2 = 1 AND [TxtNum2] IS NULL) OR ([TxtNum2] = @Origina"& _ 
                "l_TxtNum2)) AND ((@IsNull_TxtNum3 = 1 AND [TxtNum3] IS NULL) OR ([TxtNum3] = @Ori"& _ 
                "ginal_TxtNum3)) AND ((@IsNull_TxtNum4 = 1 AND [TxtNum4] IS NULL) OR ([TxtNum4] = "& _ 
                "@Original_TxtNum4)) AND ((@IsNull_TxtDate1 = 1 AND [TxtDate1] IS NULL) OR ([TxtDa"& _ 
                "te1] = @Original_TxtDate1)) AND ((@IsNull_TxtDate2 = 1 AND [TxtDate2] IS NULL) OR"& _ 
                " ([TxtDate2] = @Original_TxtDate2)) AND ((@IsNull_TxtDate3 = 1 AND [TxtDate3] IS "& _ 
                "NULL) OR ([TxtDate3] = @Original_TxtDate3)) AND ((@IsNull_TxtDate4 = 1 AND [TxtDa"& _ 
                "te4] IS NULL) OR ([TxtDate4] = @Original_TxtDate4)) AND ((@IsNull_IsSelectedLongD"& _ 
                "sc1 = 1 AND [IsSelectedLongDsc1] IS NULL) OR ([IsSelectedLongDsc1] = @Original_Is"& _ 
                "SelectedLongDsc1)) AND ((@IsNull_IsSelectedLongDsc2 = 1 AND [IsSelectedLongDsc2] "& _ 
                "IS NULL) OR ([IsSelectedLongDsc2] = @Original_IsSelectedLongDsc2)) AND ((@IsNull_"& _ 
                "TxtLongDsc1 = 1 AND [TxtLongDsc1] IS NULL) OR ([TxtLongDsc1] = @Original_TxtLongD"& _ 
                "sc1)) AND ((@IsNull_TxtLongDsc2 = 1 AND [TxtLongDsc2] IS NULL) OR ([TxtLongDsc2] "& _ 
                "= @Original_TxtLongDsc2)) AND ((@IsNull_LblLongDsc1 = 1 AND [LblLongDsc1] IS NULL"& _ 
                ") OR ([LblLongDsc1] = @Original_LblLongDsc1)) AND ((@IsNull_LblLongDsc2 = 1 AND ["& _ 
                "LblLongDsc2] IS NULL) OR ([LblLongDsc2] = @Original_LblLongDsc2)) AND ((@IsNull_I"& _ 
                "sSelectedDsc5 = 1 AND [IsSelectedDsc5] IS NULL) OR ([IsSelectedDsc5] = @Original"& _ 
                "_IsSelectedDsc5)) AND ((@IsNull_IsSelectedNum5 = 1 AND [IsSelectedNum5] IS NULL) "& _ 
                "OR ([IsSelectedNum5] = @Original_IsSelectedNum5)) AND ((@IsNull_IsSelectedDat5 = "& _ 
                "1 AND [IsSelectedDat5] IS NULL) OR ([IsSelectedDat5] = @Original_IsSelectedDat5))"& _ 
                " AND ((@IsNull_LblDsc5 = 1 AND [LblDsc5] IS NULL) OR ([LblDsc5] = @Original_LblDs"& _ 
                "c5)) AND ((@IsNull_LblNum5 = 1 AND [LblNum5] IS NULL) OR ([LblNum5] = @Original_L"& _ 
                "blNum5)) AND ((@IsNull_LblDate5 = 1 AND [LblDate5] IS NULL) OR ([LblDate5] = @Ori"& _ 
                "ginal_LblDate5)) AND ((@IsNull_TxtDsc5 = 1 AND [TxtDsc5] IS NULL) OR ([TxtDsc5] ="& _ 
                " @Original_TxtDsc5)) AND ((@IsNull_TxtNum5 = 1 AND [TxtNum5] IS NULL) OR ([TxtNum"& _ 
                "5] = @Original_TxtNum5)) AND ((@IsNull_TxtDate5 = 1 AND [TxtDate5] IS NULL) OR (["& _ 
                "TxtDate5] = @Original_TxtDate5)) AND ((@IsNull_IsSelectedFlg1 = 1 AND [IsSelected"& _ 
                "Flg1] IS NULL) OR ([IsSelectedFlg1] = @Original_IsSelectedFlg1)) AND ((@IsNull_Is"& _ 
                "SelectedFlg2 = 1 AND [IsSelectedFlg2] IS NULL) OR ([IsSelectedFlg2] = @Original_I"& _ 
                "sSelectedFlg2)) AND ((@IsNull_IsSelectedFlg3 = 1 AND [IsSelectedFlg3] IS NULL) OR"& _ 
                " ([IsSelectedFlg3] = @Original_IsSelectedFlg3)) AND ((@IsNull_IsSelectedFlg4 = 1 "& _ 
                "AND [IsSelectedFlg4] IS NULL) OR ([IsSelectedFlg4] = @Original_IsSelectedFlg4)) A"& _ 
                "ND ((@IsNull_IsSelectedFlg5 = 1 AND [IsSelectedFlg5] IS NULL) OR ([IsSelectedFlg5"& _ 
                "] = @Original_IsSelectedFlg5)) AND ((@IsNull_LblFlg1 = 1 AND [LblFlg1] IS NULL) O"& _ 
                "R ([LblFlg1] = @Original_LblFlg1)) AND ((@IsNull_LblFlg2 = 1 AND [LblFlg2] IS NUL"& _ 
                "L) OR ([LblFlg2] = @Original_LblFlg2)) AND ((@IsNull_LblFlg3 = 1 AND [LblFlg3] IS"& _ 
                " NULL) OR ([LblFlg3] = @Original_LblFlg3)) AND ((@IsNull_LblFlg4 = 1 AND [LblFlg"& _ 
                "4] IS NULL) OR ([LblFlg4] = @Original_LblFlg4)) AND ((@IsNull_LblFlg5 = 1 AND [Lb"& _ 
                "lFlg5] IS NULL) OR ([LblFlg5] = @Original_LblFlg5)) AND ((@IsNull_TxtFlg1 = 1 AND"& _ 
                " [TxtFlg1] IS NULL) OR ([TxtFlg1] = @Original_TxtFlg1)) AND ((@IsNull_TxtFlg2 = 1"& _ 
                " AND [TxtFlg2] IS NULL) OR ([TxtFlg2] = @Original_TxtFlg2)) AND ((@IsNull_TxtFlg3"& _ 
                " = 1 AND [TxtFlg3] IS NULL) OR ([TxtFlg3] = @Original_TxtFlg3)) AND ((@IsNull_Txt"& _ 
                "Flg4 = 1 AND [TxtFlg4] IS NULL) OR ([TxtFlg4] = @Original_TxtFlg4)) AND ((@IsNull"& _ 
                "_TxtFlg5 = 1 AND [TxtFlg5] IS NULL) OR ([TxtFlg5] = @Original_TxtFlg5)))"
            ' Plain SQL text, not a stored procedure. Every parameter name below must appear in
            ' this text exactly as written.
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Original version of Ser, sent as BigInt, so the key must fit a 64-bit integer. It
            ' has no IsNull partner: if the original Ser were DBNull, [Ser] = NULL would match
            ' nothing and the delete would report zero rows.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ser", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' sourceColumnNullMapping is True here, so the adapter does not send the column's
            ' value. It sends 1 when the original TableName is DBNull and 0 otherwise. Example: if
            ' the original TableName is DBNull, @IsNull_TableName = 1 and the clause passes only
            ' while the stored TableName is still NULL. If the original is 'X', the flag is 0 and
            ' only a stored 'X' passes.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TableName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Size 0 lets SqlClient take the size from the value being sent. This value only
            ' decides the result when @IsNull_TableName is 0. When the original is DBNull it is
            ' sent as NULL and its branch is false.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TableName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TableKey and KeyType use the same IsNull and Original pair, so either may be NULL in
            ' a row that still matches.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TableKey", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableKey", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original TableKey, worked through. A row read with TableKey 'A' and deleted here is
            ' removed only if the stored TableKey is still 'A'. If another session has set it to
            ' NULL, the flag sent is 0, [TableKey] = 'A' is unknown, and nothing is deleted.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TableKey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableKey", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' KeyType null flag, computed from the Original version. A deleted DataRow has no
            ' Current version, so every delete parameter has to read Original.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_KeyType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyType", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TableDesc null flag. The SQL compares each flag with the literal 1, so any value
            ' other than 1 selects the equality branch. The adapter sends 1 or 0, as set by
            ' sourceColumnNullMapping.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TableDesc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableDesc", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original TableDesc ends the four descriptive columns. The remaining 66 columns all
            ' belong to numbered or LongDsc slots: 12 flags, 12 labels, 12 values, 6 LongDsc
            ' columns, 9 slot 5 columns and 15 Flg columns.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TableDesc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableDesc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' From here every column follows the same two-parameter pattern: an Int null flag
            ' built from the original value, then the original value itself in the column's own
            ' type.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDsc1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' IsSelected originals are Char. SQL Server ignores trailing spaces when comparing
            ' strings with =, so 'A' and 'A ' count as the same value and cause no conflict.
            ' Whether a change of letter case alone counts as a conflict depends on the column's
            ' collation.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDsc1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' IsSelectedDsc2 pair, worked through. The row is read as 'A', then another session
            ' writes 'B'. The flag sent is 0, [IsSelectedDsc2] = 'A' is false, and the whole
            ' delete affects zero rows even though every other column still matches.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDsc2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDsc2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDsc3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDsc3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDsc4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Slot 4 pair. Each pair here serves one clause of the WHERE text. A pair missing from
            ' this list would leave its @ names undeclared, and SQL Server would reject the whole
            ' statement instead of skipping that clause.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDsc4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Flags for the Num slots, using the same Char pair as the Dsc flags above.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedNum1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Num slot 1 pair. With the adapter's default UpdateBatchSize of 1, this statement and
            ' all its 141 values are sent once for each deleted row.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedNum1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedNum2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedNum2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedNum3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedNum3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedNum4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedNum4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Flags for the Dat slots. The names keep Dat, not Date, and must match the SQL text.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDat1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Dat slot 1 pair. With AcceptChangesDuringUpdate at its default of True, a row whose
            ' delete succeeds is then removed from the DataTable. A row whose delete matches
            ' nothing stays in the table marked Deleted.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDat1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDat2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDat2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDat3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDat3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDat4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDat4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Label originals are VarChar. A label changed by another session since the row was
            ' read is enough to make this delete match nothing.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDsc1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original LblDsc1. A deleted row is checked against its values as last accepted. A
            ' label edited locally and then deleted is therefore compared using the label from
            ' before the edit, not the edited one.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDsc2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDsc3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDsc3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDsc4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDsc4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' LblNum is a label, so its original is VarChar, not Decimal.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblNum1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblNum1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblNum2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblNum2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblNum3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblNum3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblNum4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblNum4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' LblDate is also a VarChar label; the typed date values are the TxtDate columns.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDate1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original LblDate1, VarChar. Nothing in these commands parses or formats a label; it
            ' is stored and compared exactly as sent.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDate1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDate2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDate2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDate3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDate3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDate4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDate4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TxtDsc originals are VarChar. The same trailing-space and collation rules as for the
            ' Char columns apply to this comparison.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDsc1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original TxtDsc1, worked through. The row is read as 'abc ' with a trailing space,
            ' and another session stores 'abc'. The two compare equal under the trailing-space
            ' rule, so that change by the other session does not block the delete.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDsc2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDsc3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDsc3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDsc4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDsc4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The null flag for a number column is still Int and still 1 or 0; only the value
            ' parameter below is Decimal. Example: an original TxtNum1 of 12 gives @IsNull_TxtNum1
            ' = 0 and requires [TxtNum1] = 12.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtNum1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtNum1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Decimal with precision 25 and scale 0; these are the two numbers after the direction
            ' argument. That declares whole numbers of up to 25 digits. The declaration must agree
            ' with the column's numeric type for this comparison to see the same value that was
            ' read.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtNum1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TxtNum2 pair, worked through. An original of 500 against a stored 500 passes. If
            ' another session stored 501, the clause fails and the delete affects zero rows.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtNum2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtNum2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtNum2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtNum3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtNum3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtNum3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtNum4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtNum4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtNum4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Null flag for the first date value. It is 1 only when TxtDate1 was DBNull when read.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDate1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' SqlDbType.DateTime is the SQL datetime type, which stores time in steps of about
            ' 1/300 second; a value ending in .994 seconds is sent as .993. A value read from a
            ' datetime column already fits that grid, so an unchanged original compares equal. A
            ' DateTime carrying finer ticks would not match a stored value. DateTime.MinValue lies
            ' below this type's range and cannot be sent.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDate1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TxtDate2 null flag. It is 1 only when the value read was DBNull, and then the stored
            ' TxtDate2 must still be NULL for the delete to go ahead.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDate2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDate2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDate3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDate3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDate4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDate4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' LongDsc flags, Char like the other IsSelected columns.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedLongDsc1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedLongDsc1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' First LongDsc flag pair, Char like every IsSelected original.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedLongDsc1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedLongDsc1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedLongDsc2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedLongDsc2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedLongDsc2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedLongDsc2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TxtLongDsc originals are VarChar with size 0, so the parameter is sized to the value
            ' and a long value is compared in full.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtLongDsc1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtLongDsc1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original TxtLongDsc1. With size 0, a string longer than 8000 bytes is sent as
            ' varchar(max), so the full original reaches the comparison.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtLongDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtLongDsc1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtLongDsc2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtLongDsc2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtLongDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtLongDsc2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' LblLongDsc is a VarChar label like the short labels.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblLongDsc1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblLongDsc1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblLongDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblLongDsc1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblLongDsc2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblLongDsc2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblLongDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblLongDsc2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 5 parameters sit here, after the LongDsc ones, to match where slot 5 appears in
            ' the SQL text. SqlClient binds by name, so the position is for reading only.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDsc5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' IsSelectedDsc5 pair. Slot 5 differs from slots 1 to 4 only in where its parameters
            ' sit in the lists.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDsc5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedNum5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedNum5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDat5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDat5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDsc5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original LblDsc5, VarChar like the other labels.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDsc5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblNum5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblNum5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDate5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDate5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDsc5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDsc5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TxtNum5 null flag. Its Decimal original follows after the comment below.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtNum5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtNum5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Same precision 25 and scale 0 as TxtNum1 to TxtNum4. All five TxtNum parameters in
            ' all three commands carry this declaration.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtNum5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TxtDate5 null flag, 1 only for a DBNull original.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDate5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Same 1/300-second datetime grid as TxtDate1 to TxtDate4.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDate5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Flg slot flags, Char like every IsSelected column.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedFlg1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' IsSelectedFlg1 pair. The 15 Flg columns account for 30 of the 141 delete parameters.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedFlg1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedFlg2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedFlg2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedFlg3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedFlg3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedFlg4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedFlg4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedFlg5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedFlg5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Flg labels are VarChar.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblFlg1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original LblFlg1, VarChar.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblFlg1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblFlg2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblFlg2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblFlg3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblFlg3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblFlg4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblFlg4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblFlg5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblFlg5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TxtFlg originals are Char, so 'A' and 'A ' compare equal here.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtFlg1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original TxtFlg1, Char sized from the value, worked through. An original 'A' against
            ' a stored 'A' passes. An original 'A' against a stored 'B' blocks the delete.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtFlg1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtFlg2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtFlg2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtFlg3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtFlg3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtFlg4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtFlg4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TxtFlg5 null flag. Its original, below, is the final delete parameter.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtFlg5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' This is the last of the 141 delete parameters: Ser, plus a flag and an original for
            ' each of the other 70 columns. A column added to the table needs a new pair here and
            ' a new clause in the WHERE text.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtFlg5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Insert runs for rows marked Added. It sends the row's current values and then reads
            ' the stored row back.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Same connection object as the delete command. If the caller begins a SqlTransaction
            ' on this connection, each of the three commands needs its Transaction property set to
            ' it before Update, or SqlClient refuses to run them.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Every column except Ser is listed, so Ser must be produced by the database. It also
            ' means no column default ever applies: a DBNull in the row is stored as NULL. The
            ' SELECT after the CR LF runs in the same batch and fetches the new row by
            ' SCOPE_IDENTITY(). That is the identity created by this INSERT in this scope, so an
            ' identity produced by a trigger on another table does not affect it. The command's
            ' default UpdatedRowSource is Both, so the adapter copies the returned row into the
            ' DataRow. That is how the generated Ser reaches the client.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AdditionalInfo] ([TableName], [TableKey], [KeyType], [TableDesc], [I"& _ 
                "sSelectedDsc1], [IsSelectedDsc2], [IsSelectedDsc3], [IsSelectedDsc4], [IsSelected"& _ 
                "Num1], [IsSelectedNum2], [IsSelectedNum3], [IsSelectedNum4], [IsSelectedDat1], [I"& _ 
                "sSelectedDat2], [IsSelectedDat3], [IsSelectedDat4], [LblDsc1], [LblDsc2], [LblDsc"& _ 
                "3], [LblDsc4], [LblNum1], [LblNum2], [LblNum3], [LblNum4], [LblDate1], [LblDate2]"& _ 
                ", [LblDate3], [LblDate4], [TxtDsc1], [TxtDsc2], [TxtDsc3], [TxtDsc4], [TxtNum1], "& _ 
                "[TxtNum2], [TxtNum3], [TxtNum4], [TxtDate1], [TxtDate2], [TxtDate3], [TxtDate4],"& _ 
                " [IsSelectedLongDsc1], [IsSelectedLongDsc2], [TxtLongDsc1], [TxtLongDsc2], [LblLo"& _ 
                "ngDsc1], [LblLongDsc2], [IsSelectedDsc5], [IsSelectedNum5], [IsSelectedDat5], [Lb"& _ 
                "lDsc5], [LblNum5], [LblDate5], [TxtDsc5], [TxtNum5], [TxtDate5], [IsSelectedFlg1]"& _ 
                ", [IsSelectedFlg2], [IsSelectedFlg3], [IsSelectedFlg4], [IsSelectedFlg5], [LblFlg"& _ 
                "1], [LblFlg2], [LblFlg3], [LblFlg4], [LblFlg5], [TxtFlg1], [TxtFlg2], [TxtFlg3], "& _ 
                "[TxtFlg4], [TxtFlg5]) VALUES (@TableName, @TableKey, @KeyType, @TableDesc, @IsSe"& _ 
                "lectedDsc1, @IsSelectedDsc2, @IsSelectedDsc3, @IsSelectedDsc4, @IsSelectedNum1, "& _ 
                "@IsSelectedNum2, @IsSelectedNum3, @IsSelectedNum4, @IsSelectedDat1, @IsSelectedDa"& _ 
                "t2, @IsSelectedDat3, @IsSelectedDat4, @LblDsc1, @LblDsc2, @LblDsc3, @LblDsc4, @Lb"& _ 
                "lNum1, @LblNum2, @LblNum3, @LblNum4, @LblDate1, @LblDate2, @LblDate3, @LblDate4, "& _ 
                "@TxtDsc1, @TxtDsc2, @TxtDsc3, @TxtDsc4, @TxtNum1, @TxtNum2, @TxtNum3, @TxtNum4, @"& _ 
                "TxtDate1, @TxtDate2, @TxtDate3, @TxtDate4, @IsSelectedLongDsc1, @IsSelectedLongDsc"& _ 
                "2, @TxtLongDsc1, @TxtLongDsc2, @LblLongDsc1, @LblLongDsc2, @IsSelectedDsc5, @IsSe"& _ 
                "lectedNum5, @IsSelectedDat5, @LblDsc5, @LblNum5, @LblDate5, @TxtDsc5, @TxtNum5, @"& _ 
                "TxtDate5, @IsSelectedFlg1, @IsSelectedFlg2, @IsSelectedFlg3, @IsSelectedFlg4, @Is"& _ 
                "SelectedFlg5, @LblFlg1, @LblFlg2, @LblFlg3, @LblFlg4, @LblFlg5, @TxtFlg1, @TxtFlg"& _ 
                "2, @TxtFlg3, @TxtFlg4, @TxtFlg5);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT Ser, TableName, TableKey, KeyType, TableDesc, IsSelectedDsc1, IsSelectedD"& _ 
                "sc2, IsSelectedDsc3, IsSelectedDsc4, IsSelectedNum1, IsSelectedNum2, IsSelectedNu"& _ 
                "m3, IsSelectedNum4, IsSelectedDat1, IsSelectedDat2, IsSelectedDat3, IsSelectedDat"& _ 
                "4, LblDsc1, LblDsc2, LblDsc3, LblDsc4, LblNum1, LblNum2, LblNum3, LblNum4, LblDat"& _ 
                "e1, LblDate2, LblDate3, LblDate4, TxtDsc1, TxtDsc2, TxtDsc3, TxtDsc4, TxtNum1, T"& _ 
                "xtNum2, TxtNum3, TxtNum4, TxtDate1, TxtDate2, TxtDate3, TxtDate4, IsSelectedLongD"& _ 
                "sc1, IsSelectedLongDsc2, TxtLongDsc1, TxtLongDsc2, LblLongDsc1, LblLongDsc2, IsSe"& _ 
                "lectedDsc5, IsSelectedNum5, IsSelectedDat5, LblDsc5, LblNum5, LblDate5, TxtDsc5, "& _ 
                "TxtNum5, TxtDate5, IsSelectedFlg1, IsSelectedFlg2, IsSelectedFlg3, IsSelectedFlg4"& _ 
                ", IsSelectedFlg5, LblFlg1, LblFlg2, LblFlg3, LblFlg4, LblFlg5, TxtFlg1, TxtFlg2, "& _ 
                "TxtFlg3, TxtFlg4, TxtFlg5 FROM AdditionalInfo WHERE (Ser = SCOPE_IDENTITY())"
            ' Text command; the INSERT and the SELECT are two statements sent as one batch.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters take the Current version of each column and have no null flags,
            ' because nothing is compared. There are 70 of them, one for each column in the INSERT
            ' list. SqlClient binds them by name, so their order here is for reading only.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TableName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @TableKey from Current. An Added row has no Original version, so unlike the delete
            ' and update checks, insert parameters can only read Current.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TableKey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TableDesc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableDesc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' IsSelected values are Char, as in the delete command.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDsc1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' IsSelectedDsc2 for a new row. A flag left DBNull is written as NULL. Later checks on
            ' this row then pass through the IsNull branch until the flag is given a value.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDsc2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDsc3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDsc4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedNum1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedNum2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedNum3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedNum4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDat1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDat2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDat3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDat4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Labels are VarChar, LblNum and LblDate included.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDsc3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDsc4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' LblNum1 as text, VarChar like every label, even within a number slot.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblNum1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblNum2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblNum3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblNum4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDate1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDate2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDate3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDate4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Text values are VarChar; characters outside the database code page do not survive.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtDsc2 current value, VarChar.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDsc3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDsc4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Precision 25 and scale 0, as in the delete command. A value stored here is later
            ' compared under that same declaration when the row is updated or deleted.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtNum1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtNum2, worked through. 42 is sent as 42. The refresh SELECT reads back the stored
            ' value, which becomes the row's Original once changes are accepted and is what the
            ' next delete or update compares against.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtNum2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtNum3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtNum4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Sent as SQL datetime, so the stored value is rounded to the 1/300-second grid. The
            ' refresh SELECT brings the rounded value back into the row, so a later update or
            ' delete compares against what is actually stored.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDate1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtDate2, worked through. 08:15:30.001 is stored as 08:15:30.000. The refresh SELECT
            ' copies that stored value into the DataRow, so afterwards the row no longer shows
            ' .001.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDate2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDate3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDate4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' LongDsc flags, Char.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedLongDsc1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedLongDsc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Second LongDsc flag, Char.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedLongDsc2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedLongDsc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Long text values, VarChar sized by the value.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtLongDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtLongDsc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtLongDsc2, VarChar sized by the value like TxtLongDsc1.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtLongDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtLongDsc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblLongDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblLongDsc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblLongDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblLongDsc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 5 flags, placed after the LongDsc parameters to follow the INSERT list.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDsc5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Num flag for slot 5, Char like the other slot 5 flags.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedNum5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDat5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDsc5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblNum5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDate5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 5 short text value, VarChar.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDsc5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtNum5 uses the same Decimal(25, 0) declaration as the other TxtNum values.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtNum5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtDate5 is SQL datetime, like the other date values.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDate5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Flg flags, Char.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedFlg1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Flg flags 2 to 5, each Char and read from the Current version.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedFlg2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedFlg3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedFlg4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedFlg5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Flg labels, VarChar.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblFlg1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblFlg2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblFlg3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblFlg4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblFlg5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtFlg values, Char.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtFlg1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtFlg2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtFlg3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtFlg4, Char. Only TxtFlg5 remains before the insert parameters are complete.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtFlg4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' This is the last of the 70 insert parameters. A new column needs an entry in the
            ' INSERT list, the VALUES list, the refresh SELECT and here.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtFlg5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Update runs for rows marked Modified.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Same connection as the other two commands. DbDataAdapter.Update opens a closed
            ' connection for the duration of the call and closes it again afterwards. An open
            ' connection is left open. The refresh SELECT in this batch returns rows but adds
            ' nothing to the affected-row count, so the concurrency check sees the UPDATE's count
            ' alone.
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' SET writes all 70 non-key columns from the current row, whether they changed or not.
            ' The WHERE clause is the same all-columns check as the delete. If any column was
            ' changed by another session since the row was read, zero rows are affected. The
            ' adapter then raises DBConcurrencyException instead of overwriting that change, even
            ' when the changed column is one this row did not edit. The SELECT after the CR LF
            ' reads the row back by @Ser. With the adapter accepting changes after a successful
            ' update, the refreshed values become the originals that the next check compares
            ' against.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AdditionalInfo] SET [TableName] = @TableName, [TableKey] = @TableKey, [K"& _ 
                "eyType] = @KeyType, [TableDesc] = @TableDesc, [IsSelectedDsc1] = @IsSelectedDsc1"& _ 
                ", [IsSelectedDsc2] = @IsSelectedDsc2, [IsSelectedDsc3] = @IsSelectedDsc3, [IsSele"& _ 
                "ctedDsc4] = @IsSelectedDsc4, [IsSelectedNum1] = @IsSelectedNum1, [IsSelectedNum2"& _ 
                "] = @IsSelectedNum2, [IsSelectedNum3] = @IsSelectedNum3, [IsSelectedNum4] = @IsS"& _ 
                "electedNum4, [IsSelectedDat1] = @IsSelectedDat1, [IsSelectedDat2] = @IsSelectedDa"& _ 
                "t2, [IsSelectedDat3] = @IsSelectedDat3, [IsSelectedDat4] = @IsSelectedDat4, [LblD"& _ 
                "sc1] = @LblDsc1, [LblDsc2] = @LblDsc2, [LblDsc3] = @LblDsc3, [LblDsc4] = @LblDsc4"& _ 
                ", [LblNum1] = @LblNum1, [LblNum2] = @LblNum2, [LblNum3] = @LblNum3, [LblNum4] = @L"& _ 
                "blNum4, [LblDate1] = @LblDate1, [LblDate2] = @LblDate2, [LblDate3] = @LblDate3, [L"& _ 
                "blDate4] = @LblDate4, [TxtDsc1] = @TxtDsc1, [TxtDsc2] = @TxtDsc2, [TxtDsc3] = @Txt"& _ 
                "Dsc3, [TxtDsc4] = @TxtDsc4, [TxtNum1] = @TxtNum1, [TxtNum2] = @TxtNum2, [TxtNum3]"& _ 
                " = @TxtNum3, [TxtNum4] = @TxtNum4, [TxtDate1] = @TxtDate1, [TxtDate2] = @TxtDate2"& _ 
                ", [TxtDate3] = @TxtDate3, [TxtDate4] = @TxtDate4, [IsSelectedLongDsc1] = @IsSelect"& _ 
                "edLongDsc1, [IsSelectedLongDsc2] = @IsSelectedLongDsc2, [TxtLongDsc1] = @TxtLongD"& _ 
                "sc1, [TxtLongDsc2] = @TxtLongDsc2, [LblLongDsc1] = @LblLongDsc1, [LblLongDsc2] = "& _ 
                "@LblLongDsc2, [IsSelectedDsc5] = @IsSelectedDsc5, [IsSelectedNum5] = @IsSelectedN"& _ 
                "um5, [IsSelectedDat5] = @IsSelectedDat5, [LblDsc5] = @LblDsc5, [LblNum5] = @LblNu"& _ 
                "m5, [LblDate5] = @LblDate5, [TxtDsc5] = @TxtDsc5, [TxtNum5] = @TxtNum5, [TxtDate5]"& _ 
                " = @TxtDate5, [IsSelectedFlg1] = @IsSelectedFlg1, [IsSelectedFlg2] = @IsSelectedF"& _ 
                "lg2, [IsSelectedFlg3] = @IsSelectedFlg3, [IsSelectedFlg4] = @IsSelectedFlg4, [IsS"& _ 
                "electedFlg5] = @IsSelectedFlg5, [LblFlg1] = @LblFlg1, [LblFlg2] = @LblFlg2, [LblF"& _ 
                "lg3] = @LblFlg3, [LblFlg4] = @LblFlg4, [LblFlg5] = @LblFlg5, [TxtFlg1] = @TxtFlg1"& _ 
                ", [TxtFlg2] = @TxtFlg2, [TxtFlg3] = @TxtFlg3, [TxtFlg4] = @TxtFlg4, [TxtFlg5] = @"& _ 
                "TxtFlg5 WHERE (([Ser] = @Original_Ser) AND ((@IsNull_TableName = 1 AND [TableName"& _ 
                "] IS NULL) OR ([TableName] = @Original_TableName)) AND ((@IsNull_TableKey = 1 AND"& _ 
                " [TableKey] IS NULL) OR ([TableKey] = @Original_TableKey)) AND ((@IsNull_KeyType "& _ 
                "= 1 AND [KeyType] IS NULL) OR ([KeyType] = @Original_KeyType)) AND ((@IsNull_Tabl"& _ 
                "eDesc = 1 AND [TableDesc] IS NULL) OR ([TableDesc] = @Original_TableDesc)) AND ("& _ 
                "(@IsNull_IsSelectedDsc1 = 1 AND [IsSelectedDsc1] IS NULL) OR ([IsSelectedDsc1] ="& _ 
                " @Original_IsSelectedDsc1)) AND ((@IsNull_IsSelectedDsc2 = 1 AND [IsSelectedDsc2"& _ 
                "] IS NULL) OR ([IsSelectedDsc2] = @Original_IsSelectedDsc2)) AND ((@IsNull_IsSele"& _ 
                "ctedDsc3 = 1 AND [IsSelectedDsc3] IS NULL) OR ([IsSelectedDsc3] = @Original_IsSel"& _ 
                "ectedDsc3)) AND ((@IsNull_IsSelectedDsc4 = 1 AND [IsSelectedDsc4] IS NULL) OR ([I"& _ 
                "sSelectedDsc4] = @Original_IsSelectedDsc4)) AND ((@IsNull_IsSelectedNum1 = 1 AND "& _ 
                "[IsSelectedNum1] IS NULL) OR ([IsSelectedNum1] = @Original_IsSelectedNum1)) AND ("& _ 
                "(@IsNull_IsSelectedNum2 = 1 AND [IsSelectedNum2] IS NULL) OR ([IsSelectedNum2] ="& _ 
                " @Original_IsSelectedNum2)) AND ((@IsNull_IsSelectedNum3 = 1 AND [IsSelectedNum3"& _ 
                "] IS NULL) OR ([IsSelectedNum3] = @Original_IsSelectedNum3)) AND ((@IsNull_IsSele"& _ 
                "ctedNum4 = 1 AND [IsSelectedNum4] IS NULL) OR ([IsSelectedNum4] = @Original_IsSel"& _ 
                "ectedNum4)) AND ((@IsNull_IsSelectedDat1 = 1 AND [IsSelectedDat1] IS NULL) OR ([I"& _ 
                "sSelectedDat1] = @Original_IsSelectedDat1)) AND ((@IsNull_IsSelectedDat2 = 1 AND "& _ 
                "[IsSelectedDat2] IS NULL) OR ([IsSelectedDat2] = @Original_IsSelectedDat2)) AND ("& _ 
                "(@IsNull_IsSelectedDat3 = 1 AND [IsSelectedDat3] IS NULL) OR ([IsSelectedDat3] ="& _ 
                " @Original_IsSelectedDat3)) AND ((@IsNull_IsSelectedDat4 = 1 AND [IsSelectedDat4"& _ 
                "] IS NULL) OR ([IsSelectedDat4] = @Original_IsSelectedDat4)) AND ((@IsNull_LblDsc"& _ 
                "1 = 1 AND [LblDsc1] IS NULL) OR ([LblDsc1] = @Original_LblDsc1)) AND ((@IsNull_Lb"& _ 
                "lDsc2 = 1 AND [LblDsc2] IS NULL) OR ([LblDsc2] = @Original_LblDsc2)) AND ((@IsNul"& _ 
                "l_LblDsc3 = 1 AND [LblDsc3] IS NULL) OR ([LblDsc3] = @Original_LblDsc3)) AND ((@I"& _ 
                "sNull_LblDsc4 = 1 AND [LblDsc4] IS NULL) OR ([LblDsc4] = @Original_LblDsc4)) AND "& _ 
                "((@IsNull_LblNum1 = 1 AND [LblNum1] IS NULL) OR ([LblNum1] = @Original_LblNum1)) "& _ 
                "AND ((@IsNull_LblNum2 = 1 AND [LblNum2] IS NULL) OR ([LblNum2] = @Original_LblNum"& _ 
                "2)) AND ((@IsNull_LblNum3 = 1 AND [LblNum3] IS NULL) OR ([LblNum3] = @Original_Lb"& _ 
                "lNum3)) AND ((@IsNull_LblNum4 = 1 AND [LblNum4] IS NULL) OR ([LblNum4] = @Origina"& _ 
                "l_LblNum4)) AND ((@IsNull_LblDate1 = 1 AND [LblDate1] IS NULL) OR ([LblDate1] = @"& _ 
                "Original_LblDate1)) AND ((@IsNull_LblDate2 = 1 AND [LblDate2] IS NULL) OR ([LblDa"& _ 
                "te2] = @Original_LblDate2)) AND ((@IsNull_LblDate3 = 1 AND [LblDate3] IS NULL) OR"& _ 
                " ([LblDate3] = @Original_LblDate3)) AND ((@IsNull_LblDate4 = 1 AND [LblDate4] IS "& _ 
                "NULL) OR ([LblDate4] = @Original_LblDate4)) AND ((@IsNull_TxtDsc1 = 1 AND [TxtDsc"& _ 
                "1] IS NULL) OR ([TxtDsc1] = @Original_TxtDsc1)) AND ((@IsNull_TxtDsc2 = 1 AND [Tx"& _ 
                "tDsc2] IS NULL) OR ([TxtDsc2] = @Original_TxtDsc2)) AND ((@IsNull_TxtDsc3 = 1 AND"& _ 
                " [TxtDsc3] IS NULL) OR ([TxtDsc3] = @Original_TxtDsc3)) AND ((@IsNull_TxtDsc4 = 1"& _ 
                " AND [TxtDsc4] IS NULL) OR ([TxtDsc4] = @Original_TxtDsc4)) AND ((@IsNull_TxtNum1"& _ 
                " = 1 AND [TxtNum1] IS NULL) OR ([TxtNum1] = @Original_TxtNum1)) AND ((@IsNull_Txt"& _ 
                "Num2 = 1 AND [TxtNum2] IS NULL) OR ([TxtNum2] = @Original_TxtNum2)) AND ((@IsNull"& _ 
                "_TxtNum3 = 1 AND [TxtNum3] IS NULL) OR ([TxtNum3] = @Original_TxtNum3)) AND ((@Is"& _ 
                "Null_TxtNum4 = 1 AND [TxtNum4] IS NULL) OR ([TxtNum4] = @Original_TxtNum4)) AND ("& _ 
                "(@IsNull_TxtDate1 = 1 AND [TxtDate1] IS NULL) OR ([TxtDate1] = @Original_TxtDate1"& _ 
                ")) AND ((@IsNull_TxtDate2 = 1 AND [TxtDate2] IS NULL) OR ([TxtDate2] = @Original_"& _ 
                "TxtDate2)) AND ((@IsNull_TxtDate3 = 1 AND [TxtDate3] IS NULL) OR ([TxtDate3] = @O"& _ 
                "riginal_TxtDate3)) AND ((@IsNull_TxtDate4 = 1 AND [TxtDate4] IS NULL) OR ([TxtDat"& _ 
                "e4] = @Original_TxtDate4)) AND ((@IsNull_IsSelectedLongDsc1 = 1 AND [IsSelectedLo"& _ 
                "ngDsc1] IS NULL) OR ([IsSelectedLongDsc1] = @Original_IsSelectedLongDsc1)) AND (("& _ 
                "@IsNull_IsSelectedLongDsc2 = 1 AND [IsSelectedLongDsc2] IS NULL) OR ([IsSelectedL"& _ 
                "ongDsc2] = @Original_IsSelectedLongDsc2)) AND ((@IsNull_TxtLongDsc1 = 1 AND [TxtL"& _ 
                "ongDsc1] IS NULL) OR ([TxtLongDsc1] = @Original_TxtLongDsc1)) AND ((@IsNull_TxtLo"& _ 
                "ngDsc2 = 1 AND [TxtLongDsc2] IS NULL) OR ([TxtLongDsc2] = @Original_TxtLongDsc2)"& _ 
                ") AND ((@IsNull_LblLongDsc1 = 1 AND [LblLongDsc1] IS NULL) OR ([LblLongDsc1] = @O"& _ 
                "riginal_LblLongDsc1)) AND ((@IsNull_LblLongDsc2 = 1 AND [LblLongDsc2] IS NULL) OR"& _ 
                " ([LblLongDsc2] = @Original_LblLongDsc2)) AND ((@IsNull_IsSelectedDsc5 = 1 AND [I"& _ 
                "sSelectedDsc5] IS NULL) OR ([IsSelectedDsc5] = @Original_IsSelectedDsc5)) AND ((@"& _ 
                "IsNull_IsSelectedNum5 = 1 AND [IsSelectedNum5] IS NULL) OR ([IsSelectedNum5] = @O"& _ 
                "riginal_IsSelectedNum5)) AND ((@IsNull_IsSelectedDat5 = 1 AND [IsSelectedDat5] IS"& _ 
                " NULL) OR ([IsSelectedDat5] = @Original_IsSelectedDat5)) AND ((@IsNull_LblDsc5 = "& _ 
                "1 AND [LblDsc5] IS NULL) OR ([LblDsc5] = @Original_LblDsc5)) AND ((@IsNull_LblNum"& _ 
                "5 = 1 AND [LblNum5] IS NULL) OR ([LblNum5] = @Original_LblNum5)) AND ((@IsNull_Lb"& _ 
                "lDate5 = 1 AND [LblDate5] IS NULL) OR ([LblDate5] = @Original_LblDate5)) AND ((@I"& _ 
                "sNull_TxtDsc5 = 1 AND [TxtDsc5] IS NULL) OR ([TxtDsc5] = @Original_TxtDsc5)) AND "& _ 
                "((@IsNull_TxtNum5 = 1 AND [TxtNum5] IS NULL) OR ([TxtNum5] = @Original_TxtNum5)) "& _ 
                "AND ((@IsNull_TxtDate5 = 1 AND [TxtDate5] IS NULL) OR ([TxtDate5] = @Original_Txt"& _ 
                "Date5)) AND ((@IsNull_IsSelectedFlg1 = 1 AND [IsSelectedFlg1] IS NULL) OR ([IsSel"& _ 
                "ectedFlg1] = @Original_IsSelectedFlg1)) AND ((@IsNull_IsSelectedFlg2 = 1 AND [IsS"& _ 
                "electedFlg2] IS NULL) OR ([IsSelectedFlg2] = @Original_IsSelectedFlg2)) AND ((@Is"& _ 
                "Null_IsSelectedFlg3 = 1 AND [IsSelectedFlg3] IS NULL) OR ([IsSelectedFlg3] = @Ori"& _ 
                "ginal_IsSelectedFlg3)) AND ((@IsNull_IsSelectedFlg4 = 1 AND [IsSelectedFlg4] IS N"& _ 
                "ULL) OR ([IsSelectedFlg4] = @Original_IsSelectedFlg4)) AND ((@IsNull_IsSelectedFl"& _ 
                "g5 = 1 AND [IsSelectedFlg5] IS NULL) OR ([IsSelectedFlg5] = @Original_IsSelectedF"& _ 
                "lg5)) AND ((@IsNull_LblFlg1 = 1 AND [LblFlg1] IS NULL) OR ([LblFlg1] = @Original_"& _ 
                "LblFlg1)) AND ((@IsNull_LblFlg2 = 1 AND [LblFlg2] IS NULL) OR ([LblFlg2] = @Origin"& _ 
                "al_LblFlg2)) AND ((@IsNull_LblFlg3 = 1 AND [LblFlg3] IS NULL) OR ([LblFlg3] = @Or"& _ 
                "iginal_LblFlg3)) AND ((@IsNull_LblFlg4 = 1 AND [LblFlg4] IS NULL) OR ([LblFlg4] ="& _ 
                " @Original_LblFlg4)) AND ((@IsNull_LblFlg5 = 1 AND [LblFlg5] IS NULL) OR ([LblFlg"& _ 
                "5] = @Original_LblFlg5)) AND ((@IsNull_TxtFlg1 = 1 AND [TxtFlg1] IS NULL) OR ([Tx"& _ 
                "tFlg1] = @Original_TxtFlg1)) AND ((@IsNull_TxtFlg2 = 1 AND [TxtFlg2] IS NULL) OR "& _ 
                "([TxtFlg2] = @Original_TxtFlg2)) AND ((@IsNull_TxtFlg3 = 1 AND [TxtFlg3] IS NULL)"& _ 
                " OR ([TxtFlg3] = @Original_TxtFlg3)) AND ((@IsNull_TxtFlg4 = 1 AND [TxtFlg4] IS N"& _ 
                "ULL) OR ([TxtFlg4] = @Original_TxtFlg4)) AND ((@IsNull_TxtFlg5 = 1 AND [TxtFlg5] "& _ 
                "IS NULL) OR ([TxtFlg5] = @Original_TxtFlg5)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT Ser, TableName, TableKey, KeyType, TableDesc, IsSelectedDsc1, IsSelectedD"& _ 
                "sc2, IsSelectedDsc3, IsSelectedDsc4, IsSelectedNum1, IsSelectedNum2, IsSelectedNu"& _ 
                "m3, IsSelectedNum4, IsSelectedDat1, IsSelectedDat2, IsSelectedDat3, IsSelectedDat"& _ 
                "4, LblDsc1, LblDsc2, LblDsc3, LblDsc4, LblNum1, LblNum2, LblNum3, LblNum4, LblDat"& _ 
                "e1, LblDate2, LblDate3, LblDate4, TxtDsc1, TxtDsc2, TxtDsc3, TxtDsc4, TxtNum1, T"& _ 
                "xtNum2, TxtNum3, TxtNum4, TxtDate1, TxtDate2, TxtDate3, TxtDate4, IsSelectedLongD"& _ 
                "sc1, IsSelectedLongDsc2, TxtLongDsc1, TxtLongDsc2, LblLongDsc1, LblLongDsc2, IsSe"& _ 
                "lectedDsc5, IsSelectedNum5, IsSelectedDat5, LblDsc5, LblNum5, LblDate5, TxtDsc5, "& _ 
                "TxtNum5, TxtDate5, IsSelectedFlg1, IsSelectedFlg2, IsSelectedFlg3, IsSelectedFlg4"& _ 
                ", IsSelectedFlg5, LblFlg1, LblFlg2, LblFlg3, LblFlg4, LblFlg5, TxtFlg1, TxtFlg2, "& _ 
                "TxtFlg3, TxtFlg4, TxtFlg5 FROM AdditionalInfo WHERE (Ser = @Ser)"
            ' Text command; the UPDATE and the refresh SELECT run as one batch.
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' SET values come from the Current version of the row; a DBNull here writes NULL.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TableName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @TableKey from Current. For a Modified row this is the edited value. An unedited
            ' column still sends its present value, so the SET rewrites it with what was already
            ' stored.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TableKey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @KeyType, worked through. Only TableDesc was edited. KeyType 'K' still goes out
            ' twice: as @KeyType = 'K' for SET and as @Original_KeyType = 'K' for the check.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KeyType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TableDesc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableDesc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' IsSelected values, Char.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDsc1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' IsSelectedDsc2 new value, Char.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDsc2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDsc3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDsc4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedNum1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedNum2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedNum3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedNum4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDat1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDat2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDat3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDat4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Labels, VarChar.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' LblDsc2 new label, VarChar.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDsc3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDsc4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblNum1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblNum2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblNum3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblNum4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDate1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDate2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDate3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDate4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Text values, VarChar.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtDsc2 new text, VarChar.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDsc3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDsc4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' New number values, with the same Decimal(25, 0) declaration as their originals
            ' further down.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtNum1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtNum2, worked through. A value edited from 100 to 150 sends @TxtNum2 = 150 here
            ' and @Original_TxtNum2 = 100 in the WHERE part. The update goes ahead only while the
            ' stored value is still 100.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtNum2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtNum3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtNum4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' New date values as SQL datetime, rounded to the 1/300-second grid on the way in.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDate1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtDate2 new value. It is rounded to the datetime grid on write, and the refresh
            ' SELECT then places the rounded value in the row.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDate2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDate3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDate4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' LongDsc flags, Char.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedLongDsc1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedLongDsc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedLongDsc2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedLongDsc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Long text values, VarChar.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtLongDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtLongDsc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtLongDsc2 new value, VarChar, sized by the value.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtLongDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtLongDsc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblLongDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblLongDsc1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblLongDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblLongDsc2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 5 values follow the LongDsc ones, as in the SET list.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDsc5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Num flag for slot 5, new value.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedNum5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedDat5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDsc5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblNum5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblDate5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDsc5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtNum5, Decimal(25, 0).
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtNum5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtDate5, SQL datetime.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtDate5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Flg flags, Char.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedFlg1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Flg flags 2 to 5, new values, Char.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedFlg2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedFlg3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedFlg4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSelectedFlg5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Flg labels, VarChar.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblFlg1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Flg labels, new values, VarChar.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblFlg2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblFlg3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblFlg4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LblFlg5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtFlg values, Char.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtFlg1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' TxtFlg values, new, Char.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtFlg2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtFlg3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtFlg4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Last of the 70 SET parameters. Everything after this feeds the WHERE clause or the
            ' refresh SELECT.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TxtFlg5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' From here on the parameters feed the WHERE clause and use the Original version, so
            ' they describe the row as it was read, not as edited. They mirror the delete
            ' command's 141 parameters one for one.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ser", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' As in the delete command, this is 1 when the original TableName was DBNull and 0
            ' otherwise. Example: a row read with TableName NULL and edited to 'X' sends
            ' @TableName = 'X' and @IsNull_TableName = 1. It updates only if the stored value is
            ' still NULL.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TableName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original TableName, worked through. An edit from 'A' to 'B' sends @TableName = 'B'
            ' and @Original_TableName = 'A'. If another session has stored 'C' in the meantime,
            ' the update affects zero rows and the stored 'C' is kept.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TableName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TableKey null flag from the Original version. It is 1 only if TableKey was DBNull
            ' when read, regardless of what the row holds now.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TableKey", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableKey", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TableKey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableKey", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' KeyType null flag. Like every flag here it reflects the value as read, so clearing
            ' KeyType locally does not change it.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_KeyType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyType", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KeyType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KeyType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TableDesc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableDesc", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TableDesc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableDesc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Null flag and original for each IsSelected column; the Char comparison ignores
            ' trailing spaces.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDsc1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original IsSelectedDsc1, Char, compared under the column's collation and the
            ' trailing-space rule.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDsc1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDsc2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDsc2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDsc3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDsc3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDsc4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDsc4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedNum1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original IsSelectedNum1. When the check fails, DBConcurrencyException.Row refers to
            ' the DataRow concerned. That row keeps both its edited Current values and its
            ' Original values, since its changes were not accepted.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedNum1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedNum2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedNum2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedNum3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedNum3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedNum4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedNum4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDat1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original IsSelectedDat1, Char. The name keeps Dat, as in the WHERE text.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDat1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDat2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDat2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDat3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDat3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDat4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDat4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Label originals. A label edited by another session since the read blocks this
            ' update.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDsc1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original LblDsc1. A label changed by another session since the read blocks this
            ' update, even when this row edited nothing but numbers.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDsc2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDsc3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDsc3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDsc4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDsc4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblNum1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original LblNum1, VarChar like the label itself.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblNum1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblNum2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblNum2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblNum3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblNum3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblNum4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblNum4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDate1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original LblDate1, VarChar. The typed date checks belong to the TxtDate columns.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDate1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDate2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDate2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDate3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDate3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDate4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDate4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Text originals, VarChar.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDsc1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original TxtDsc1, VarChar, subject to the same trailing-space rule as the Char
            ' originals.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDsc2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDsc3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDsc3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDsc4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDsc4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Number null flag, Int, 1 or 0.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtNum1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtNum1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original numbers as Decimal(25, 0), matching the SET parameter for the same column.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtNum1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TxtNum2 null flag, 1 only for a DBNull original.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtNum2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtNum2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original TxtNum2, with the same Decimal declaration as @TxtNum2 in the SET part.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtNum2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtNum3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtNum3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtNum3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtNum4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtNum4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtNum4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Date null flag.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDate1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original dates as SQL datetime. Values that came from a fill already sit on the
            ' 1/300-second grid, so an unchanged date still compares equal.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDate1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TxtDate2 null flag.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDate2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original TxtDate2, SQL datetime, compared on the same rounding grid as the stored
            ' value.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDate2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDate3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDate3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDate4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDate4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' LongDsc flag originals.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedLongDsc1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedLongDsc1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original IsSelectedLongDsc1, Char.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedLongDsc1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedLongDsc1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedLongDsc2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedLongDsc2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedLongDsc2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedLongDsc2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Long text originals, compared in full.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtLongDsc1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtLongDsc1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtLongDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtLongDsc1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtLongDsc2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtLongDsc2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtLongDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtLongDsc2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblLongDsc1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblLongDsc1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original LblLongDsc1, VarChar.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblLongDsc1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblLongDsc1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblLongDsc2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblLongDsc2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblLongDsc2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblLongDsc2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 5 originals, in the same place as in the WHERE text.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDsc5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original IsSelectedDsc5. The slot 5 originals sit after the LongDsc ones, as the
            ' clauses do in the WHERE text.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDsc5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDsc5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedNum5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedNum5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedNum5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedDat5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedDat5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedDat5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDsc5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDsc5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDsc5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblNum5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblNum5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblNum5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblDate5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblDate5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblDate5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDsc5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original TxtDsc5, VarChar.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDsc5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDsc5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtNum5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtNum5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Decimal(25, 0), as for the other TxtNum originals.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtNum5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 25, 0, "TxtNum5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtDate5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' SQL datetime, as for the other TxtDate originals.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtDate5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtDate5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Flg flag originals.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedFlg1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original IsSelectedFlg1. The Flg originals and flags add 30 parameters here, as they
            ' do in the delete command.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedFlg1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedFlg2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedFlg2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedFlg3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedFlg3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedFlg4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedFlg4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_IsSelectedFlg5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSelectedFlg5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSelectedFlg5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Flg label originals, VarChar.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblFlg1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original LblFlg1, VarChar.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblFlg1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblFlg2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblFlg2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblFlg3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblFlg3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblFlg4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblFlg4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LblFlg5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LblFlg5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LblFlg5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TxtFlg originals, Char.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtFlg1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Original TxtFlg1, Char, worked through. 'A' against a stored 'A' passes. 'A' against
            ' a stored 'B' blocks the update.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtFlg1", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtFlg2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtFlg2", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtFlg3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtFlg3", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtFlg4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtFlg4", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TxtFlg5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Last WHERE parameter. Only @Ser for the refresh SELECT follows.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TxtFlg5", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TxtFlg5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @Ser is used only by the refresh SELECT and takes the Current version, while the
            ' WHERE clause uses @Original_Ser. Ser is not in the SET list, so the two must be
            ' equal for the refresh to read back the row that was just updated. The row's Ser must
            ' therefore not be edited before Update. Size 8 is the byte width of BigInt. This
            ' gives 212 parameters in all: 70 SET values, 141 for the check and this one.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ser", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Ser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
