Namespace dsMedicalRecordsTableAdapters

    ''' <summary>
    ''' Fills a table of dsMedicalRecords and saves its added and changed rows, on the same
    ''' MedicalRecords.sdf as the other table adapters. The first column is the identity key.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public MustInherit Class TableAdapterBase
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' The single adapter behind both FillTable and UpdateTable; the constructor gives it a
        ''' SELECT, an INSERT and an UPDATE command, all on one connection.
        ''' </summary>
        Private ReadOnly _adapter As New System.Data.SqlServerCe.SqlCeDataAdapter()
        ''' <summary>
        ''' True by default, so a repeated Fill replaces the table's rows instead of adding the same
        ''' rows again behind the old ones.
        ''' </summary>
        Private _clearBeforeFill As Boolean = True

        Protected Sub New(ByVal tableName As String, ByVal ParamArray columns() As String)
            ' The connection is left closed here. DbDataAdapter.Fill and Update open a closed
            ' connection for the call and close it again afterwards.
            Dim connection As New System.Data.SqlServerCe.SqlCeConnection("Data Source =" & System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.GetName.CodeBase) & "\MedicalRecords.sdf;")
            ' "Table" is the source table name DbDataAdapter.Fill uses by default, so this mapping
            ' sends the SELECT result into the table named tableName.
            Dim tableMapping As New System.Data.Common.DataTableMapping("Table", tableName)
            Dim values As New List(Of String)
            Dim assignments As New List(Of String)
            ' SELECT * returns every column of the table. The column mappings below pair them with
            ' the DataTable by name, not by position.
            Me._adapter.SelectCommand = New System.Data.SqlServerCe.SqlCeCommand("SELECT * FROM [" & tableName & "]", connection)
            Me._adapter.InsertCommand = New System.Data.SqlServerCe.SqlCeCommand("", connection)
            Me._adapter.UpdateCommand = New System.Data.SqlServerCe.SqlCeCommand("", connection)
            For i As Integer = 0 To columns.Length - 1
                tableMapping.ColumnMappings.Add(columns(i), columns(i))
                ' Index 0, the identity key, gets no insert parameter because the database assigns
                ' it.
                If i > 0 Then
                    values.Add("@p" & i)
                    assignments.Add("[" & columns(i) & "] = @p" & i)
                    ' Both commands use the same name for each column's parameter, @p1 upward.
                    ' Each takes the row's Current value, so the saved value is the edited one.
                    Me._adapter.InsertCommand.Parameters.Add(Parameter("@p" & i, columns(i), System.Data.DataRowVersion.Current))
                    Me._adapter.UpdateCommand.Parameters.Add(Parameter("@p" & i, columns(i), System.Data.DataRowVersion.Current))
                End If
            Next
            ' Added after the loop, so @p0 is the last parameter. It reads the Original key, so
            ' the WHERE finds the row as it was loaded even if its key was edited in memory.
            Me._adapter.UpdateCommand.Parameters.Add(Parameter("@p0", columns(0), System.Data.DataRowVersion.Original))
            ' This overload of String.Join starts at index 1 and takes Length - 1 names, which
            ' skips the key column.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [" & tableName & "] ([" & String.Join("], [", columns, 1, columns.Length - 1) & _
                "]) VALUES (" & String.Join(", ", values.ToArray()) & ")"
            Me._adapter.UpdateCommand.CommandText = "UPDATE [" & tableName & "] SET " & String.Join(", ", assignments.ToArray()) & _
                " WHERE (([" & columns(0) & "] = @p0))"
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        Private Shared Function Parameter(ByVal name As String, ByVal column As String, ByVal version As System.Data.DataRowVersion) As System.Data.SqlServerCe.SqlCeParameter
            Dim param As New System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = name
            param.IsNullable = True
            param.SourceColumn = column
            param.SourceVersion = version
            Return param
        End Function

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Returns Fill's count of rows loaded.
        ''' </summary>
        Protected Function FillTable(ByVal dataTable As System.Data.DataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me._adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' DbDataAdapter.Update runs InsertCommand for each Added row and UpdateCommand for each
        ''' Modified row, and skips Unchanged rows. It then accepts the changes of each row it saved
        ''' and returns the number of rows affected.
        ''' </summary>
        Protected Function UpdateTable(ByVal dataTable As System.Data.DataTable) As Integer
            Return Me._adapter.Update(dataTable)
        End Function
    End Class

    Public Class tblPatientTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("tblPatient", "PatientID", "PatientFirstName", "PatientSurname", "PatientDoB", "PatientAddress1", _
                "PatientAddress2", "PatientTown", "PatientCounty", "PatientPostCode", "PatientMobileNo")
        End Sub

        ''' <summary>
        ''' Overloads adds a typed method next to Component's members. It ties this adapter to its
        ''' own DataTable type, so a table of another type cannot be passed in.
        ''' </summary>
        Public Overloads Function Fill(ByVal dataTable As dsMedicalRecords.tblPatientDataTable) As Integer
            Return FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As dsMedicalRecords.tblPatientDataTable) As Integer
            Return UpdateTable(dataTable)
        End Function
    End Class

    Public Class tblSurgeryTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("tblSurgery", "SurgeryID", "SurgeryName", "SurgeryPhone", "SurgeryAddress1", "SurgeryAddress2", _
                "SurgeryTown", "SurgeryCounty", "SurgeryAltPhone", "SurgeryPostCode")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As dsMedicalRecords.tblSurgeryDataTable) As Integer
            Return FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As dsMedicalRecords.tblSurgeryDataTable) As Integer
            Return UpdateTable(dataTable)
        End Function
    End Class

    Public Class tblMedicationTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("tblMedication", "MedicationID", "MedicationTitle", "MedicationStrength")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As dsMedicalRecords.tblMedicationDataTable) As Integer
            Return FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As dsMedicalRecords.tblMedicationDataTable) As Integer
            Return UpdateTable(dataTable)
        End Function
    End Class

End Namespace
