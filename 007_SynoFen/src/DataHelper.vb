' Converts between ADO.NET DataTables or DataRows and plain structures or classes using
' reflection. It also offers helpers that turn DBNull, Nothing or bad input into default values.
' Reading a row, DataRowToStructure and DataRowToExtendedPrebookStructure pass each cell to
' StructSetValue, which writes a public field by name, by a two-part dotted name, or builds a list
' field from a nested DataTable, using SetFieldValue so boxed structures come back changed.
' Writing rows, ConvertToDataTable and ConvertExtendedStructureToDataTable make columns from T's
' public fields, then one row per element, and store list fields as DataTable cells. All members
' are Shared and keep no state between calls.
Imports System.Reflection
Imports NorletraErrorHandling
Imports SelvoNia
Imports SelvoNia.Structures
Imports GallaLia

Public Class DataHelper

    ''' <summary>
    ''' Resets a quick-pick table for reuse: it keeps the columns and drops the computed CustomField
    ''' expression and every row; a Nothing table is ignored.
    ''' </summary>
    Public Shared Sub ClearQuickPickDatatable(dt As DataTable)
        If dt Is Nothing Then Exit Sub

        ' Remove the "CustomField" expression from any existing datatable
        If dt.Columns.Item("CustomField") Is Nothing Then
            ' DataColumnCollection's string indexer returns Nothing for an unknown name rather
            ' than throwing, so the column is added first to give the Expression reset below a
            ' column to act on.
            dt.Columns.Add("CustomField")
        End If

        dt.Columns.Item("CustomField").Expression = Nothing

        ' Remove all rows (the only way to remove custom fields)
        dt.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Only rows are removed; columns, expressions and the table name stay, and there is no guard
    ''' for a Nothing table.
    ''' </summary>
    Public Shared Sub ClearEventAttendeesDatatable(dt As DataTable)
        dt.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Delegates to the named overload with the fixed name "UnNamedTable".
    ''' </summary>
    Public Shared Function CreateBlankDatatable() As DataTable
        Return CreateBlankDatatable("UnNamedTable")
    End Function

    ''' <summary>
    ''' Goes through AddDataColumn, so a table that already has a "SortableColumn" keeps that column
    ''' unchanged.
    ''' </summary>
    Public Shared Sub AddSortableStringDataColumn(NetworkDetails As GallaLia.NetworkInfo, dt As DataTable)
        AddDataColumn(NetworkDetails, dt, "SortableColumn", GetType(String))
    End Sub

    Public Shared Function CreateBlankDatatable(TableName As String) As DataTable
        Dim dt As New DataTable
        dt.TableName = TableName
        Return dt
    End Function

    ''' <summary>
    ''' Adds a nullable, non-unique column of the given type; a Nothing table is ignored.
    ''' </summary>
    Public Shared Sub AddDataColumn(NetworkDetails As GallaLia.NetworkInfo, dt As DataTable, ColumnName As String, ColumnType As System.Type)
        Try
            'Add a new data column to a datatable
            If dt Is Nothing Then Exit Sub

            ' A column with the same name is left as it is, even when its type differs, so
            ' repeated calls add nothing.
            If dt.Columns.Item(ColumnName) Is Nothing Then
                Dim col As New DataColumn
                col.ColumnName = ColumnName
                col.DataType = ColumnType
                col.AllowDBNull = True
                col.Unique = False

                dt.Columns.Add(col)
            End If
        Catch ex As Exception
            ' Failures are logged under code 1074 and not rethrown, so the caller carries on with
            ' the table as it stands.
            NorletraErrorHandling.ErrorHandler.LogErrorMessage(NetworkDetails, Nothing, ex, 1074, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' DBNull and any value Convert.ToBoolean rejects give False, e.g. "yes" throws
    ''' FormatException, which is caught, while "true" or a nonzero number give True.
    ''' </summary>
    Public Shared Function SafeBoolean(Input As Object) As Boolean
        Try
            If IsDBNull(Input) Then
                Return False
            Else
                Return Convert.ToBoolean(Input)
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' DBNull and unconvertible input give 0, e.g. "12" gives 12 and "abc" gives 0; Convert.ToInt32
    ''' rounds fractions to even, so 2.5 gives 2 and 3.5 gives 4.
    ''' </summary>
    Public Shared Function SafeInteger(Input As Object) As Integer
        Try
            If IsDBNull(Input) Then
                Return 0
            Else
                Return Convert.ToInt32(Input)
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' DBNull and conversion failures give String.Empty; Convert.ToString also returns an empty
    ''' string for Nothing.
    ''' </summary>
    Public Shared Function SafeString(Input As Object) As String
        Try
            If IsDBNull(Input) Then
                Return String.Empty
            Else
                Return Convert.ToString(Input)
            End If
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Returns the structure with the field written, or Nothing when no field matches or any step
    ''' throws. Callers keep their previous instance when they get Nothing.
    ''' </summary>
    Public Shared Function StructSetValue(ByRef iStruct As Object, iFldName As String, iValue As Object) As Object
        'Sets a value within any structure - caters for the .Net deficency in its inability to reflect on structures
        'if you set a variable to a structure it actually passes the value rather than pass by reference
        'It will loop through the whole structure but return a value if the first parameter passed it references true

        Dim wkFField As FieldInfo
        Dim wkStruct As Object
        Dim wkIList As Collections.IList
        ' Field writes go through SetFieldValue, so a boxed structure is changed in the box that
        ' is returned. The caller should use the returned value.
        wkStruct = iStruct
        ' GetField with no binding flags finds only public fields and is case-sensitive, so a
        ' column named "name" does not reach a field named "Name".
        wkFField = wkStruct.GetType.GetField(iFldName)

        Try
            If wkFField IsNot Nothing Then
                ' Any field whose type implements IList takes this branch; only a DataTable value
                ' is used here, and any other value leaves the field unchanged while the structure
                ' is still returned.
                If GetType(IList).IsAssignableFrom(wkFField.FieldType) Then
                    ' Handle lists by converting the input datatable to a generic list of the required type
                    If TypeOf iValue Is DataTable Then
                        ' The new list takes the field's generic arguments, so a List(Of Attendee)
                        ' field gets a fresh List(Of Attendee); a non-generic list type has no
                        ' arguments, MakeGenericType throws, and the method returns Nothing.
                        wkIList = CType(GetType(List(Of )).MakeGenericType(wkFField.FieldType.UnderlyingSystemType.GenericTypeArguments).GetConstructor(Type.EmptyTypes).Invoke(Nothing), IList)
                        For Each wkRow As DataRow In CType(iValue, DataTable).Rows
                            Dim wkListEntry As Object = Activator.CreateInstance(wkFField.FieldType.UnderlyingSystemType.GenericTypeArguments(0))

                            'Populate the new object
                            wkListEntry = DataRowToStructure(wkRow, wkFField.FieldType.UnderlyingSystemType.GenericTypeArguments(0), False, wkListEntry)

                            wkIList.Add(wkListEntry)
                        Next

                        ' The whole list replaces whatever the field held before; rows are not
                        ' merged into an existing list.
                        SetFieldValue(wkFField, wkStruct, wkIList)
                    End If
                Else
                    SetFieldValue(wkFField, wkStruct, iValue)
                End If

                Return wkStruct
            Else
                'Maybe the name specified contains the names of the sub structures passed in format substructurename.variablenname
                If iFldName.Contains(".") Then
                    Dim wkAFields() As String
                    wkAFields = iFldName.Split("."c)

                    If wkAFields.Count = 2 Then
                        wkFField = wkStruct.GetType.GetField(wkAFields(0))

                        If wkFField IsNot Nothing Then
                            Dim wkSubFld As FieldInfo
                            ' The sub-field is looked up on the runtime type of the value in the
                            ' first field; if that value is Nothing, GetType throws and the catch
                            ' returns Nothing, as it does when the sub-field name is not found.
                            wkSubFld = wkFField.GetValue(wkStruct).GetType.GetField(wkAFields(1))
                            wkSubFld.SetValue(wkFField.GetValue(wkStruct), iValue)

                            Return wkStruct
                        End If
                    End If
                End If
                Return Nothing
            End If
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Writes one field and, for a boxed structure, puts the changed box back in the caller's
    ''' variable through the ByRef parameter; StructSetValue and DataRowToStructure then carry that
    ''' variable forward.
    ''' </summary>
    Private Shared Sub SetFieldValue(iField As FieldInfo, ByRef iStruct As Object, iValue As Object)
        ' Visual Basic copies a boxed structure each time an Object variable is assigned or passed,
        ' so a structure is held as ValueType while its field is set, and handed back from there.
        Dim wkValueStruct As ValueType = TryCast(iStruct, ValueType)
        If wkValueStruct Is Nothing Then
            iField.SetValue(iStruct, iValue)
        Else
            iField.SetValue(wkValueStruct, iValue)
            iStruct = wkValueStruct
        End If
    End Sub

    ''' <summary>
    ''' Parses through a string conversion, so 7 and "7" both give 7. Anything that does not parse
    ''' as a whole Integer, such as "12.5", Nothing or DBNull, is caught and gives 0.
    ''' </summary>
    Public Shared Function CheckInt32DBNull(strToCheck As Object) As Integer
        'DESCRIPTION:   This procedure receives the primary string to check
        'PARAMETERS:    strToCheck - Integer to check

        Try
            Return Integer.Parse(strToCheck)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' DBNull and Nothing give String.Empty; other values go through VB string conversion, so 5
    ''' gives "5", and a value that cannot convert is caught and gives String.Empty.
    ''' </summary>
    Public Shared Function CheckStringDBNull(strToCheck As Object) As String
        Try
            If strToCheck Is DBNull.Value Then Return String.Empty
            If strToCheck Is Nothing Then Return String.Empty

            Return CType(strToCheck, String)
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' DBNull and the default value give New DateTime, that is DateTime.MinValue; there is no Try
    ''' here, so a value that cannot convert to DateTime throws to the caller.
    ''' </summary>
    Public Shared Function CheckDateDBNull(dtToCheck As Object) As DateTime
        'PARAMETERS:    dtToCheck - Date to check

        If dtToCheck Is DBNull.Value Then
            Return New DateTime
        ElseIf dtToCheck = Nothing Then
            Return New DateTime
        Else
            Return CType(dtToCheck, DateTime)
        End If

    End Function

    ''' <summary>
    ''' Chooses a conversion by exact type match and returns a boxed value of the requested type;
    ''' types not listed are treated as String.
    ''' </summary>
    Public Shared Function CheckDBNull(ByVal ValueToCheck As Object, ByVal DataType As Type) As Object
        If DataType Is GetType(String) Then
            Return CheckStringDBNull(ValueToCheck)

        ElseIf DataType Is GetType(DateTime) Then
            Return CheckDateDBNull(ValueToCheck)

        ElseIf DataType Is GetType(Boolean) Then
            Dim wkVal As Boolean = False

            ' DBNull becomes False before parsing; TryParse works on the text, so "True", "false"
            ' or a Boolean value parse, while "1" or "yes" fall to False.
            If IsDBNull(ValueToCheck) Then ValueToCheck = wkVal
            If Boolean.TryParse(ValueToCheck, wkVal) Then
                Return wkVal
            Else : Return False
            End If

        ElseIf DataType Is GetType(Int16) Then
            Dim wkVal As Int16

            ' DBNull is swapped for 0 before parsing; when TryParse fails it sets wkVal to 0, so
            ' an out-of-range value such as 40000 gives 0 rather than an error.
            Int16.TryParse(IIf(ValueToCheck Is DBNull.Value, 0, ValueToCheck), wkVal)
            Return wkVal

        ElseIf DataType Is GetType(Int32) Then
            Dim wkVal As Int32

            Int32.TryParse(IIf(ValueToCheck Is DBNull.Value, 0, ValueToCheck), wkVal)

            Return wkVal

        ElseIf DataType Is GetType(Int64) Then
            Dim wkVal As Int64

            Int64.TryParse(IIf(ValueToCheck Is DBNull.Value, 0, ValueToCheck), wkVal)
            Return wkVal

        ElseIf DataType Is GetType(Decimal) Then
            Dim wkVal As Decimal

            ' Parsing uses the current culture, so whether "1.5" or "1,5" is read as one and a
            ' half depends on the thread's settings.
            Decimal.TryParse(IIf(ValueToCheck Is DBNull.Value, 0, ValueToCheck), wkVal)
            Return wkVal

        ElseIf DataType Is GetType(Single) Then
            Dim wkVal As Single

            [Single].TryParse(IIf(ValueToCheck Is DBNull.Value, 0, ValueToCheck), wkVal)
            Return wkVal

        ElseIf DataType Is GetType(Double) Then
            Dim wkVal As Double

            [Double].TryParse(IIf(ValueToCheck Is DBNull.Value, 0, ValueToCheck), wkVal)
            Return wkVal

        ElseIf DataType Is GetType(Byte()) Then
            ' Byte arrays and DataTables are returned as they are, DBNull included, with no
            ' defaulting.
            Return ValueToCheck


        ElseIf DataType Is GetType(DataTable) Then
            Return ValueToCheck

        Else
            'Default
            Return CheckStringDBNull(ValueToCheck)
        End If
    End Function

    ''' <summary>
    ''' Builds a ClassType instance and fills its public fields from matching columns; ClassType
    ''' needs a public parameterless constructor, or the exception reaches the caller.
    ''' </summary>
    Public Shared Function DataRowToClass(DataRow As DataRow, ClassType As System.Type) As Object
        Dim wkClass As Object = Activator.CreateInstance(ClassType)

        ' First add classes to our propertiees
        Dim AllProps As PropertyInfo() = wkClass.GetType().GetProperties()
        Dim Index As Integer

        For Index = 0 To AllProps.Length - 1
            Dim Prop As PropertyInfo
            Prop = AllProps(Index)

            ' Class-typed properties other than String that are still Nothing get a new instance,
            ' so each such property type also needs a parameterless constructor; properties are
            ' not filled from columns.
            If Prop.PropertyType.IsClass AndAlso Prop.PropertyType IsNot GetType(System.String) Then
                If Prop.GetValue(wkClass) Is Nothing Then
                    ' Add a new instance of the property's class type
                    Prop.SetValue(wkClass, Activator.CreateInstance(Prop.PropertyType))
                End If
            End If
        Next

        For Each Col As DataColumn In DataRow.Table.Columns
            Dim ColValue As Object = DataRow.Item(Col.ColumnName)
            Dim ColumnType As Type = Col.DataType

            If ColumnType.IsGenericType AndAlso ColumnType.GetGenericTypeDefinition() Is GetType(Nullable(Of )) Then
                ColumnType = Nullable.GetUnderlyingType(ColumnType)
            End If

            'Get overridden type
            If wkClass.GetType().GetField(Col.ColumnName) IsNot Nothing Then
                ColumnType = wkClass.GetType().GetField(Col.ColumnName).FieldType
            End If

            If ColumnType.IsGenericType AndAlso ColumnType.GetGenericTypeDefinition() Is GetType(Nullable(Of )) Then
                ColumnType = Nullable.GetUnderlyingType(ColumnType)
            End If

            ' Columns with no public field of the same name are skipped.
            Dim required As FieldInfo = wkClass.GetType().GetField(Col.ColumnName)
            If required IsNot Nothing Then
                Try
                    ' CTypeDynamic converts to the field's declared type, e.g. "42" into an
                    ' Integer field; a failure, such as DBNull into an Integer field, is swallowed
                    ' and the field keeps its default.
                    Dim val As Object = CTypeDynamic(ColValue, required.FieldType)
                    required.SetValue(wkClass, val)
                Catch ex2 As Exception

                End Try

            End If
        Next

        Return wkClass
    End Function

    ''' <summary>
    ''' Fills a new StructureType instance column by column, passing Nothing instead of DBNull. It
    ''' keeps the last good instance whenever StructSetValue returns Nothing for a column it cannot
    ''' place.
    ''' </summary>
    Public Shared Function DataRowToExtendedPrebookStructure(DataRow As DataRow, StructureType As System.Type) As Object
        'Populates a PrebookExtendedInfo structure from a single row
        Dim wkStruct As Object = Activator.CreateInstance(StructureType)

        For Each wkCol As DataColumn In DataRow.Table.Columns
            ' Both checks are needed because a cell can hold DBNull, while the field should get
            ' Nothing rather than the DBNull object.
            If DataRow.Item(wkCol.ColumnName) Is DBNull.Value OrElse DataRow.Item(wkCol.ColumnName) Is Nothing Then
                Dim outstruct As Object = StructSetValue(wkStruct, wkCol.ColumnName, Nothing)
                If outstruct IsNot Nothing Then
                    wkStruct = outstruct
                End If
            Else
                Dim wkinfo As Object = StructSetValue(wkStruct, wkCol.ColumnName, DataRow.Item(wkCol.ColumnName))
                If wkinfo IsNot Nothing Then
                    wkStruct = wkinfo
                End If
            End If
        Next

        Return wkStruct
    End Function

    ''' <summary>
    ''' Works with StructSetValue on each column. A Nothing row returns Nothing, and with
    ''' InitializeNewStructure False the given structureInstance is filled instead of a new one.
    ''' </summary>
    Public Shared Function DataRowToStructure(DataRow As DataRow, StructureType As System.Type, InitializeNewStructure As Boolean, structureInstance As Object) As Object

        'Returns a populated structure from a DataRow
        Dim wkStruct As Object

        If DataRow Is Nothing Then Return Nothing

        ' A Nothing StructureType gives Nothing only on this path; when an instance is supplied
        ' the type is not used.
        If InitializeNewStructure Then
            If StructureType Is Nothing Then Return Nothing

            wkStruct = Activator.CreateInstance(StructureType)

            ' Initialise any inner data types in the structure
            Dim wkFields As FieldInfo() = wkStruct.GetType().GetFields()
            Dim wkField As FieldInfo
            Dim index As Integer

            For index = 0 To wkFields.Length - 1
                wkField = wkFields(index)
                ' Class-typed fields other than String, lists included, get fresh instances so
                ' that dotted column names have an object to write into; each such type needs a
                ' parameterless constructor.
                If wkField.FieldType.IsClass Then

                    'Ignore strings
                    If wkField.FieldType IsNot GetType(System.String) Then
                        'Set the variable to be an instance of its type
                        SetFieldValue(wkField, wkStruct, Activator.CreateInstance(wkField.FieldType))
                    End If

                End If
            Next
        Else
            wkStruct = structureInstance
        End If

        If DataRow IsNot Nothing Then
            If DataRow.Table IsNot Nothing Then
                If DataRow.Table.Columns IsNot Nothing Then
                    For Each wkCol As DataColumn In DataRow.Table.Columns
                        ' Make sure we look at an overriden column name
                        Dim KeyName As String = wkCol.ColumnName

                        ' For now just remap our alterred prebook columns to the desired structure names
                        If KeyName.StartsWith("BasicPreBookedDetails") Then
                            ' A column "BasicPreBookedDetails.Name" is written to
                            ' "BasicDetails.Name"; the cell itself is still read under the
                            ' original column name.
                            KeyName = KeyName.Replace("BasicPreBookedDetails", "BasicDetails")
                        End If

                        ' DBNull and Nothing cells write Nothing; a column that matches no field
                        ' leaves wkStruct as it was, because StructSetValue returns Nothing.
                        If DataRow.Item(wkCol.ColumnName) Is DBNull.Value OrElse DataRow.Item(wkCol.ColumnName) Is Nothing Then
                            Dim wkinfo As Object = StructSetValue(wkStruct, KeyName, Nothing)
                            If wkinfo IsNot Nothing Then
                                wkStruct = wkinfo
                            End If
                        Else
                            Dim wkinfo As Object = StructSetValue(wkStruct, KeyName, DataRow.Item(wkCol.ColumnName))
                            If wkinfo IsNot Nothing Then
                                wkStruct = wkinfo
                            End If
                        End If
                    Next
                End If
            End If
        End If

        Return wkStruct
    End Function

    ''' <summary>
    ''' Shortcut that always creates and pre-fills a new StructureType instance.
    ''' </summary>
    Public Shared Function DataRowToStructure(DataRow As DataRow, StructureType As System.Type) As Object
        Return DataRowToStructure(DataRow, StructureType, True, Nothing)
    End Function

    ''' <summary>
    ''' Flattens each element of list into one row. overriddenColumnNames renames individual name
    ''' parts. Failures are logged under code 1073 and the table built so far is returned.
    ''' </summary>
    Public Shared Function ConvertExtendedStructureToDataTable(Of T)(NetworkDetails As GallaLia.NetworkInfo, list As IEnumerable(Of T), dtName As String, Optional overriddenColumnNames As Dictionary(Of String, String) = Nothing) As DataTable
        'Batches a list of a Structure items into a data table
        Dim dt As New DataTable(dtName)
        Try

            Dim GetClubFields As FieldInfo()

            GetClubFields = GetType(T).GetFields

            For Each wkSubstructureField As FieldInfo In GetClubFields
                Dim wkFieldType As Type = wkSubstructureField.FieldType
                If wkFieldType.IsGenericType AndAlso wkFieldType.GetGenericTypeDefinition() Is GetType(Nullable(Of )) Then
                    wkFieldType = Nullable.GetUnderlyingType(wkFieldType)
                End If

                ' Field types declared in the same assembly as Club are spread into one column per
                ' sub-field instead of a single column.
                If wkFieldType.Assembly Is GetType(Club).Assembly Then
                    Try
                        For Each wkSubField As FieldInfo In wkFieldType.GetFields
                            ' The prefix is the nested field's type name, not the field name: a
                            ' field of type BasicDetails with sub-field Name gives
                            ' "BasicDetails.Name", and each part is renamed on its own.
                            Dim wkNewColName As String = String.Format("{0}.{1}", GetOverriddenFieldName(wkFieldType.Name, overriddenColumnNames), GetOverriddenFieldName(wkSubField.Name, overriddenColumnNames))
                            Dim wkNewColType As Type = wkSubField.FieldType

                            If wkNewColType.IsGenericType AndAlso wkNewColType.GetGenericTypeDefinition() Is GetType(Nullable(Of )) Then
                                wkNewColType = Nullable.GetUnderlyingType(wkNewColType)
                            End If

                            dt.Columns.Add(wkNewColName, wkNewColType)
                            dt.Columns(wkNewColName).AllowDBNull = True
                        Next
                    Catch ex As Exception
                        ' A failure for one nested type shows a message box and moves on, so the
                        ' table may lack that type's columns.
                        MsgBox(wkSubstructureField.Name & vbCrLf & ex.ToString)
                    End Try
                Else
                    ' Non-list fields get a column of their own type; list fields get a DataTable
                    ' column that will hold a nested table per row.
                    If wkFieldType.GetInterface(GetType(System.Collections.IList).FullName) Is Nothing Then
                        dt.Columns.Add(CType(GetOverriddenFieldName(wkSubstructureField.Name, overriddenColumnNames), String), wkFieldType)
                        dt.Columns.Item(GetOverriddenFieldName(wkSubstructureField.Name, overriddenColumnNames)).AllowDBNull = True
                    Else

                        dt.Columns.Add(CType(GetOverriddenFieldName(wkSubstructureField.Name, overriddenColumnNames), String), GetType(DataTable))
                        dt.Columns.Item(GetOverriddenFieldName(wkSubstructureField.Name, overriddenColumnNames)).AllowDBNull = True
                    End If
                End If
            Next

            ' A Nothing list returns Nothing rather than the empty table with its columns.
            If list Is Nothing Then Return Nothing

            For Each elem As T In list
                Dim dr As DataRow = dt.NewRow()

                For Each wkSubstructureField As FieldInfo In GetClubFields
                    Dim wkFieldType As Type = wkSubstructureField.FieldType
                    If wkFieldType.IsGenericType AndAlso wkFieldType.GetGenericTypeDefinition() Is GetType(Nullable(Of )) Then
                        wkFieldType = Nullable.GetUnderlyingType(wkFieldType)
                    End If

                    If wkFieldType.Assembly Is GetType(Club).Assembly Then
                        Dim GetSubFields As FieldInfo()

                        GetSubFields = wkFieldType.GetFields()

                        For Each wkSubField As FieldInfo In GetSubFields
                            Try
                                Dim wkNewColName As String = String.Format("{0}.{1}", GetOverriddenFieldName(wkFieldType.Name, overriddenColumnNames), GetOverriddenFieldName(wkSubField.Name, overriddenColumnNames))
                                Dim wkitem As FieldInfo = elem.GetType.GetField(wkSubstructureField.Name)
                                Dim wkItemValue As Object = wkitem.GetValue(elem)
                                Dim wkFieldValue As Object = Nothing


                                If wkItemValue IsNot Nothing Then
                                    Dim wkSubItem As FieldInfo = wkItemValue.GetType.GetField(wkSubField.Name)
                                    wkFieldValue = wkSubItem.GetValue(wkItemValue)
                                End If

                                ' The comparison treats a type's default as equal to Nothing, so
                                ' 0, False and "" are stored as DBNull just like a Nothing value.
                                If wkFieldValue = Nothing Then
                                    dr(wkNewColName) = DBNull.Value
                                Else
                                    dr(wkNewColName) = wkFieldValue
                                End If
                            Catch ex As Exception
                                MsgBox(wkSubstructureField.Name & vbCrLf & ex.ToString)
                            End Try
                        Next
                    Else
                        If wkFieldType.GetInterface(GetType(System.Collections.IList).FullName) Is Nothing Then
                            ' A Nothing field value becomes DBNull; other values are stored as
                            ' they are.
                            dr(GetOverriddenFieldName(wkSubstructureField.Name, overriddenColumnNames)) = If(elem.GetType.GetField(wkSubstructureField.Name).GetValue(elem), DBNull.Value)

                            If dt.Columns(GetOverriddenFieldName(wkSubstructureField.Name, overriddenColumnNames)) Is Nothing Then
                                dt.Columns.Add(GetOverriddenFieldName(wkSubstructureField.Name, overriddenColumnNames), wkFieldType)
                            End If

                            dt.Columns(GetOverriddenFieldName(wkSubstructureField.Name, overriddenColumnNames)).AllowDBNull = True
                        Else
                            Dim data = elem.GetType.GetField(wkSubstructureField.Name).GetValue(elem)
                            ' Each list becomes its own table through ConvertToDataTable and sits
                            ' in the row as one cell value.
                            Dim wkDataTable As DataTable = ConvertToDataTable(NetworkDetails, data, "dtDatatable")
                            dr(GetOverriddenFieldName(wkSubstructureField.Name, overriddenColumnNames)) = wkDataTable
                        End If
                    End If
                Next

                dt.Rows.Add(dr)
            Next

        Catch ex As Exception
            ' Only the outer failure is logged here; rows added before the failure remain in the
            ' returned table.
            NorletraErrorHandling.ErrorHandler.LogErrorMessage(NetworkDetails, Nothing, ex, 1073, String.Empty)
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Returns the replacement name when the dictionary has one, e.g. {"Id": "ClubId"} turns "Id"
    ''' into "ClubId"; with no dictionary or no entry the name comes back unchanged.
    ''' </summary>
    Private Shared Function GetOverriddenFieldName(name As String, overriddenNames As Dictionary(Of String, String))
        If overriddenNames Is Nothing Then
            Return name
        End If

        Dim replacedName As String
        If Not overriddenNames.TryGetValue(name, replacedName) Then
            Return name
        End If

        Return replacedName
    End Function

    ''' <summary>
    ''' Makes one column per public field of T, named after the field, except names in
    ''' ignoredFields. It then adds one row per element, with Nothing values stored as DBNull.
    ''' </summary>
    Public Shared Function ConvertToDataTable(Of T)(NetworkDetails As GallaLia.NetworkInfo, list As IEnumerable(Of T), dtName As String, Optional ignoredFields As IEnumerable(Of String) = Nothing) As DataTable
        'Batches a list of a Structure items into a data table
        Dim dt As New DataTable(dtName)
        Try

            Dim GetFields As New List(Of FieldInfo)
            For Each wkField As FieldInfo In GetType(T).GetFields
                ' Names are compared exactly, so ignoring "id" does not skip a field named "Id".
                If ignoredFields IsNot Nothing AndAlso ignoredFields.Contains(wkField.Name) Then Continue For
                GetFields.Add(wkField)
            Next

            For Each wkField As FieldInfo In GetFields
                Dim wkFieldType As Type = wkField.FieldType
                If wkFieldType.IsGenericType AndAlso wkFieldType.GetGenericTypeDefinition() Is GetType(Nullable(Of )) Then
                    wkFieldType = Nullable.GetUnderlyingType(wkFieldType)
                End If

                ' Nullable(Of X) fields become columns of type X because DataTable columns cannot
                ' hold Nullable types; the Nothing case is covered by AllowDBNull.
                dt.Columns.Add(wkField.Name, wkFieldType)
                dt.Columns(wkField.Name).AllowDBNull = True
            Next

            ' As in the extended version, a Nothing list gives Nothing even though the columns
            ' were already built.
            If list Is Nothing Then Return Nothing

            For Each elem As T In list
                Dim dr As DataRow = dt.NewRow()

                For Each wkField As FieldInfo In GetFields
                    ' Each value is read through reflection, and Nothing is stored as DBNull.
                    If wkField.GetValue(elem) Is Nothing Then
                        dr(wkField.Name) = DBNull.Value
                    Else
                        dr(wkField.Name) = wkField.GetValue(elem)
                    End If
                Next
                dt.Rows.Add(dr)
            Next

        Catch ex As Exception
            ' Errors are logged under code 1073 and the partly filled table is still returned.
            NorletraErrorHandling.ErrorHandler.LogErrorMessage(NetworkDetails, Nothing, ex, 1073, String.Empty)

        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Yields elements lazily in source order, keeping the first element for each key, so keys 1,
    ''' 2, 1 yield the first two elements only.
    ''' </summary>
    Public Shared Iterator Function DistinctBy(Of TSource, TKey)(ByVal source As IEnumerable(Of TSource), ByVal keySelector As Func(Of TSource, TKey)) As IEnumerable(Of TSource)
        Dim knownKeys As HashSet(Of TKey) = New HashSet(Of TKey)()
        For Each element As TSource In source
            ' HashSet.Add returns False for a key already seen, using TKey's default equality
            ' comparer; a Nothing key is kept once like any other key.
            If knownKeys.Add(keySelector(element)) Then
                Yield element
            End If
        Next
    End Function
End Class
