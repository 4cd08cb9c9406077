Imports System.Data.OleDb

''' <summary>
''' The typed DataSet of the program's database (normally generated from APPCCDataSet1.xsd): one table per database
''' table or saved query, with its columns in the order the code indexes them, typed rows for the tables whose rows the
''' code builds, and one TableAdapter per table that fills and saves it through OleDb.
''' </summary>
Partial Public Class APPCCDataSet1
    Inherits DataSet

    ''' <summary>
    ''' Builds all 28 tables in this fixed order, so Tables(0) is Calib, Tables(15) is HS10 and
    ''' Tables(27) is Seguridad, and any lookup by position depends on that order. The name passed
    ''' to MyBase.New becomes DataSetName. Each table's constructor defines its own columns and key,
    ''' so every table can be filled as soon as the set exists. Adding two tables with the same name
    ''' would throw DuplicateNameException.
    ''' </summary>
    Public Sub New()
        MyBase.New("APPCCDataSet1")
        Tables.Add(New CalibDataTable)
        Tables.Add(New CMSDataTable)
        Tables.Add(New ConsultaDataTable)
        Tables.Add(New ControlDataTable)
        Tables.Add(New ControlPlagasDataTable)
        Tables.Add(New DatosDataTable)
        Tables.Add(New ExposicionDataTable)
        Tables.Add(New HEUDataTable)
        Tables.Add(New HS02DataTable)
        Tables.Add(New HS03DataTable)
        Tables.Add(New HS04DataTable)
        Tables.Add(New HS05DataTable)
        Tables.Add(New HS061DataTable)
        Tables.Add(New HS07DataTable)
        Tables.Add(New HS08DataTable)
        Tables.Add(New HS10DataTable)
        Tables.Add(New HS11DataTable)
        Tables.Add(New HS12DataTable)
        Tables.Add(New HS13DataTable)
        Tables.Add(New HS14DataTable)
        Tables.Add(New HS15DataTable)
        Tables.Add(New HS16DataTable)
        Tables.Add(New HS19DataTable)
        Tables.Add(New HS20DataTable)
        Tables.Add(New HS21DataTable)
        Tables.Add(New InformesDataTable)
        Tables.Add(New MSDataTable)
        Tables.Add(New SeguridadDataTable)
    End Sub

    ''' <summary>
    ''' Each accessor looks its table up by name in Tables on every call and casts the result. The
    ''' names match the ones given in the table constructors. If a table were taken out of Tables,
    ''' the lookup would return Nothing and so would the property, and callers would fail only when
    ''' they first used it.
    ''' </summary>
    Public ReadOnly Property Calib() As CalibDataTable
        Get
            Return CType(Tables("Calib"), CalibDataTable)
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as Calib. The cast succeeds because the constructor adds a CMSDataTable under
    ''' this exact name.
    ''' </summary>
    Public ReadOnly Property CMS() As CMSDataTable
        Get
            Return CType(Tables("CMS"), CMSDataTable)
        End Get
    End Property

    ''' <summary>
    ''' Returns the Consulta table by name, in the same way as the accessors above.
    ''' </summary>
    Public ReadOnly Property Consulta() As ConsultaDataTable
        Get
            Return CType(Tables("Consulta"), ConsultaDataTable)
        End Get
    End Property

    ''' <summary>
    ''' Returns the Control table. Its rows are ControlRow because ControlDataTable is a
    ''' TypedTable(Of ControlRow).
    ''' </summary>
    Public ReadOnly Property Control() As ControlDataTable
        Get
            Return CType(Tables("Control"), ControlDataTable)
        End Get
    End Property

    Public ReadOnly Property ControlPlagas() As ControlPlagasDataTable
        Get
            Return CType(Tables("ControlPlagas"), ControlPlagasDataTable)
        End Get
    End Property

    Public ReadOnly Property Datos() As DatosDataTable
        Get
            Return CType(Tables("Datos"), DatosDataTable)
        End Get
    End Property

    Public ReadOnly Property Exposicion() As ExposicionDataTable
        Get
            Return CType(Tables("Exposicion"), ExposicionDataTable)
        End Get
    End Property

    ''' <summary>
    ''' Returns the HEU table. The string "HEU" must stay equal to the name HEUDataTable passes to
    ''' its base constructor.
    ''' </summary>
    Public ReadOnly Property HEU() As HEUDataTable
        Get
            Return CType(Tables("HEU"), HEUDataTable)
        End Get
    End Property

    Public ReadOnly Property HS02() As HS02DataTable
        Get
            Return CType(Tables("HS02"), HS02DataTable)
        End Get
    End Property

    Public ReadOnly Property HS03() As HS03DataTable
        Get
            Return CType(Tables("HS03"), HS03DataTable)
        End Get
    End Property

    Public ReadOnly Property HS04() As HS04DataTable
        Get
            Return CType(Tables("HS04"), HS04DataTable)
        End Get
    End Property

    Public ReadOnly Property HS05() As HS05DataTable
        Get
            Return CType(Tables("HS05"), HS05DataTable)
        End Get
    End Property

    ''' <summary>
    ''' The table is named HS061, with three digits, in its accessor, its constructor and its
    ''' adapter alike.
    ''' </summary>
    Public ReadOnly Property HS061() As HS061DataTable
        Get
            Return CType(Tables("HS061"), HS061DataTable)
        End Get
    End Property

    Public ReadOnly Property HS07() As HS07DataTable
        Get
            Return CType(Tables("HS07"), HS07DataTable)
        End Get
    End Property

    Public ReadOnly Property HS08() As HS08DataTable
        Get
            Return CType(Tables("HS08"), HS08DataTable)
        End Get
    End Property

    Public ReadOnly Property HS10() As HS10DataTable
        Get
            Return CType(Tables("HS10"), HS10DataTable)
        End Get
    End Property

    Public ReadOnly Property HS11() As HS11DataTable
        Get
            Return CType(Tables("HS11"), HS11DataTable)
        End Get
    End Property

    Public ReadOnly Property HS12() As HS12DataTable
        Get
            Return CType(Tables("HS12"), HS12DataTable)
        End Get
    End Property

    ''' <summary>
    ''' HS10 to HS15 all resolve to tables that derive from DesinfeccionDataTable, so they have
    ''' identical columns.
    ''' </summary>
    Public ReadOnly Property HS13() As HS13DataTable
        Get
            Return CType(Tables("HS13"), HS13DataTable)
        End Get
    End Property

    Public ReadOnly Property HS14() As HS14DataTable
        Get
            Return CType(Tables("HS14"), HS14DataTable)
        End Get
    End Property

    Public ReadOnly Property HS15() As HS15DataTable
        Get
            Return CType(Tables("HS15"), HS15DataTable)
        End Get
    End Property

    Public ReadOnly Property HS16() As HS16DataTable
        Get
            Return CType(Tables("HS16"), HS16DataTable)
        End Get
    End Property

    Public ReadOnly Property HS19() As HS19DataTable
        Get
            Return CType(Tables("HS19"), HS19DataTable)
        End Get
    End Property

    Public ReadOnly Property HS20() As HS20DataTable
        Get
            Return CType(Tables("HS20"), HS20DataTable)
        End Get
    End Property

    Public ReadOnly Property HS21() As HS21DataTable
        Get
            Return CType(Tables("HS21"), HS21DataTable)
        End Get
    End Property

    Public ReadOnly Property Informes() As InformesDataTable
        Get
            Return CType(Tables("Informes"), InformesDataTable)
        End Get
    End Property

    Public ReadOnly Property MS() As MSDataTable
        Get
            Return CType(Tables("MS"), MSDataTable)
        End Get
    End Property

    ''' <summary>
    ''' Returns the Seguridad table, the last one the constructor adds, at Tables(27).
    ''' </summary>
    Public ReadOnly Property Seguridad() As SeguridadDataTable
        Get
            Return CType(Tables("Seguridad"), SeguridadDataTable)
        End Get
    End Property

    ''' <summary>
    ''' A table with rows of type TRow. Booleans default to False, because the code compares them with = False before
    ''' they are ever set. New rows get -1, -2, ... in an Integer key; a Fill brings back the numbers the database gave them.
    ''' </summary>
    Public MustInherit Class TypedTable(Of TRow As DataRow)
        Inherits DataTable

        ''' <summary>
        ''' Only subclasses create a table. The name given here becomes TableName, which is what the
        ''' set's accessors look up, and it is the same string each adapter passes as its database
        ''' table name.
        ''' </summary>
        Protected Sub New(ByVal tableName As String)
            MyBase.New(tableName)
        End Sub

        ''' <summary>
        ''' Being the Default property, this lets callers write table(0). The cast never fails on
        ''' type, because NewRowFromBuilder creates every row as a TRow. An index outside 0 to
        ''' Rows.Count - 1 throws IndexOutOfRangeException. For example, after a Fill that returned
        ''' 3, only 0, 1 and 2 are valid.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As TRow
            Get
                Return CType(Rows(index), TRow)
            End Get
        End Property

        ''' <summary>
        ''' Columns are appended in call order, so the order of the Add calls in each constructor
        ''' fixes each column's index, with the first Add as column 0. A second Add with a name
        ''' already used throws DuplicateNameException. Columns that are not Boolean keep DBNull as
        ''' their default, so a new row's unset Date, String, Integer or Double field reads as
        ''' DBNull until it is assigned.
        ''' </summary>
        Protected Sub Add(ByVal columnName As String, ByVal dataType As Type)
            Dim column As DataColumn = Columns.Add(columnName, dataType)
            ' Only Boolean columns get a default. For example, a new Control row has
            ' Satisfactorio, Visado and Pasado all False before any setter runs.
            If dataType Is GetType(Boolean) Then column.DefaultValue = False
        End Sub

        ''' <summary>
        ''' Makes the named column the only primary key column, which also makes it unique and
        ''' disallows nulls. Rows.Add throws if the row's key is unset or equals the key of a row
        ''' already in the table. Must be called after that column's Add, because
        ''' Columns(columnName) returns Nothing for an unknown name and the next line would then
        ''' throw NullReferenceException.
        ''' </summary>
        Protected Sub SetKey(ByVal columnName As String)
            Dim column As DataColumn = Columns(columnName)
            ' Only Integer keys are generated. String keys such as Codigo or Password get no
            ' automatic value, so callers must set them before adding the row.
            If column.DataType Is GetType(Integer) Then
                column.AutoIncrement = True
                ' With seed -1 and step -1, the first new row gets -1, the second -2 and the third
                ' -3. These never collide with non-negative keys that a Fill loads. The number is
                ' taken when NewRow runs, so a row made but never added still uses one up: if two
                ' rows are made and only the second is added, it keeps -2.
                column.AutoIncrementSeed = -1
                column.AutoIncrementStep = -1
            End If
            ' Setting a key also changes how Fill behaves. When ClearBeforeFill is False, a loaded
            ' row whose key matches an existing row refreshes that row instead of being added as a
            ' duplicate.
            PrimaryKey = New DataColumn() {column}
        End Sub

        ''' <summary>
        ''' DataTable.NewRow calls this for every row, including the rows Fill loads, so every row
        ''' in the table is a TRow. The row classes have Friend or Protected constructors, and
        ''' DataRow's own constructor is not public, hence the NonPublic flag. A TRow without a
        ''' constructor that takes a DataRowBuilder would make every NewRow and Fill throw
        ''' MissingMethodException.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return CType(Activator.CreateInstance(GetType(TRow), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic, Nothing, New Object() {builder}, Nothing), TRow)
        End Function

    End Class

    ''' <summary>
    ''' HS10 to HS15 (cleaning and disinfection of six areas) share one layout.
    ''' </summary>
    Public MustInherit Class DesinfeccionDataTable(Of TRow As DesinfeccionRow)
        Inherits TypedTable(Of TRow)

        ''' <summary>
        ''' Column indices are Id 0, Codigo 1, Detalle 2, Desinfectante 3, Satisfactorio 4 and
        ''' Observacíon 5. Observacíon, with the accent on the i, is the name both this table and
        ''' DesinfeccionRow use, unlike the Observación of other tables. Fill places a database
        ''' column in a table column of the same name; a database column that matches none is added
        ''' as an extra column under the adapter's default MissingSchemaAction.
        ''' </summary>
        Protected Sub New(ByVal tableName As String)
            MyBase.New(tableName)
            Add("Id", GetType(Integer))
            Add("Codigo", GetType(String))
            Add("Detalle", GetType(String))
            ' DesinfeccionRow has no setter for Desinfectante, so this column is written only
            ' through the row indexer, by name or at index 3.
            Add("Desinfectante", GetType(String))
            Add("Satisfactorio", GetType(Boolean))
            Add("Observacíon", GetType(String))
            ' Id is generated by the key settings in SetKey, so no caller assigns it.
            SetKey("Id")
        End Sub

    End Class

    ''' <summary>
    ''' Base of the six HS10 to HS15 row types, so one set of setters fills any of those rows. The
    ''' setters only write; values are read back through the DataRow indexer. Id needs no setter
    ''' because the key column assigns it when the row is created.
    ''' </summary>
    Public MustInherit Class DesinfeccionRow
        Inherits DataRow

        ''' <summary>
        ''' Reachable only from the derived rows' Friend constructors, which NewRowFromBuilder
        ''' invokes.
        ''' </summary>
        Protected Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        ''' <summary>
        ''' Writes by column name, so the string must match the name given to Add in
        ''' DesinfeccionDataTable.
        ''' </summary>
        Public WriteOnly Property Codigo() As String
            Set(ByVal value As String)
                Me("Codigo") = value
            End Set
        End Property

        Public WriteOnly Property Detalle() As String
            Set(ByVal value As String)
                Me("Detalle") = value
            End Set
        End Property

        ''' <summary>
        ''' Replaces the False default that the table gives every new row.
        ''' </summary>
        Public WriteOnly Property Satisfactorio() As Boolean
            Set(ByVal value As Boolean)
                Me("Satisfactorio") = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same Observacíon spelling as the table's column. A different spelling would
        ''' make the indexer throw ArgumentException for an unknown column.
        ''' </summary>
        Public WriteOnly Property Observacíon() As String
            Set(ByVal value As String)
                Me("Observacíon") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Only the table name and the row type vary between the six area tables, so a change to their
    ''' shared columns belongs in DesinfeccionDataTable.
    ''' </summary>
    Public Class HS10DataTable
        Inherits DesinfeccionDataTable(Of HS10Row)

        Public Sub New()
            MyBase.New("HS10")
        End Sub

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder as an HS10Row, so this cast cannot fail.
        ''' The row stays detached until Rows.Add, but its Id is already fixed.
        ''' </summary>
        Public Function NewHS10Row() As HS10Row
            Return CType(NewRow(), HS10Row)
        End Function

    End Class

    ''' <summary>
    ''' Adds nothing to DesinfeccionRow. It gives HS10 a row type of its own for TypedTable, and
    ''' NewRowFromBuilder finds its Friend constructor through the NonPublic flag.
    ''' </summary>
    Public Class HS10Row
        Inherits DesinfeccionRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

    End Class

    ''' <summary>
    ''' Identical to HS10 except for the name HS11.
    ''' </summary>
    Public Class HS11DataTable
        Inherits DesinfeccionDataTable(Of HS11Row)

        Public Sub New()
            MyBase.New("HS11")
        End Sub

        ''' <summary>
        ''' Returns a detached HS11Row with a negative Id and Satisfactorio set to False. Rows.Add
        ''' is still needed to put it into the table.
        ''' </summary>
        Public Function NewHS11Row() As HS11Row
            Return CType(NewRow(), HS11Row)
        End Function

    End Class

    Public Class HS11Row
        Inherits DesinfeccionRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

    End Class

    ''' <summary>
    ''' Identical to HS10 except for the name HS12.
    ''' </summary>
    Public Class HS12DataTable
        Inherits DesinfeccionDataTable(Of HS12Row)

        Public Sub New()
            MyBase.New("HS12")
        End Sub

        Public Function NewHS12Row() As HS12Row
            Return CType(NewRow(), HS12Row)
        End Function

    End Class

    Public Class HS12Row
        Inherits DesinfeccionRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

    End Class

    ''' <summary>
    ''' Identical to HS10 except for the name HS13.
    ''' </summary>
    Public Class HS13DataTable
        Inherits DesinfeccionDataTable(Of HS13Row)

        Public Sub New()
            MyBase.New("HS13")
        End Sub

        Public Function NewHS13Row() As HS13Row
            Return CType(NewRow(), HS13Row)
        End Function

    End Class

    Public Class HS13Row
        Inherits DesinfeccionRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

    End Class

    ''' <summary>
    ''' Identical to HS10 except for the name HS14.
    ''' </summary>
    Public Class HS14DataTable
        Inherits DesinfeccionDataTable(Of HS14Row)

        Public Sub New()
            MyBase.New("HS14")
        End Sub

        Public Function NewHS14Row() As HS14Row
            Return CType(NewRow(), HS14Row)
        End Function

    End Class

    Public Class HS14Row
        Inherits DesinfeccionRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

    End Class

    ''' <summary>
    ''' Identical to HS10 except for the name HS15, the last of the six tables that share this
    ''' layout.
    ''' </summary>
    Public Class HS15DataTable
        Inherits DesinfeccionDataTable(Of HS15Row)

        Public Sub New()
            MyBase.New("HS15")
        End Sub

        Public Function NewHS15Row() As HS15Row
            Return CType(NewRow(), HS15Row)
        End Function

    End Class

    Public Class HS15Row
        Inherits DesinfeccionRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

    End Class

    ''' <summary>
    ''' Column indices run from Id 0 to Acciones Correctivas 9. Fecha is a Date while Hora holds
    ''' text. Frecuencia and Acciones Correctivas have no setter in CalibRow, so they are written
    ''' through the indexer; the name Acciones Correctivas contains a space, so it has to be written
    ''' exactly as shown.
    ''' </summary>
    Public Class CalibDataTable
        Inherits TypedTable(Of CalibRow)

        Public Sub New()
            MyBase.New("Calib")
            Add("Id", GetType(Integer))
            Add("Codigo", GetType(String))
            Add("Fecha", GetType(Date))
            Add("Hora", GetType(String))
            Add("Equipo", GetType(String))
            Add("Empresa", GetType(String))
            Add("Frecuencia", GetType(String))
            Add("Metodo", GetType(String))
            Add("Observaciones", GetType(String))
            Add("Acciones Correctivas", GetType(String))
            SetKey("Id")
        End Sub

        ''' <summary>
        ''' Returns a detached CalibRow whose Id is already negative and whose other fields are
        ''' DBNull until they are set.
        ''' </summary>
        Public Function NewCalibRow() As CalibRow
            Return CType(NewRow(), CalibRow)
        End Function

    End Class

    ''' <summary>
    ''' Setters cover Codigo, Empresa, Hora, Equipo, Fecha, Metodo and Observaciones only. Id comes
    ''' from the key, and the other columns go through the indexer.
    ''' </summary>
    Public Class CalibRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Codigo() As String
            Set(ByVal value As String)
                Me("Codigo") = value
            End Set
        End Property

        Public WriteOnly Property Empresa() As String
            Set(ByVal value As String)
                Me("Empresa") = value
            End Set
        End Property

        Public WriteOnly Property Hora() As String
            Set(ByVal value As String)
                Me("Hora") = value
            End Set
        End Property

        Public WriteOnly Property Equipo() As String
            Set(ByVal value As String)
                Me("Equipo") = value
            End Set
        End Property

        ''' <summary>
        ''' Stores the whole Date, including its time of day, since the column type is Date.
        ''' </summary>
        Public WriteOnly Property Fecha() As Date
            Set(ByVal value As Date)
                Me("Fecha") = value
            End Set
        End Property

        Public WriteOnly Property Metodo() As String
            Set(ByVal value As String)
                Me("Metodo") = value
            End Set
        End Property

        Public WriteOnly Property Observaciones() As String
            Set(ByVal value As String)
                Me("Observaciones") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Rows are plain DataRow and there is no key, so there is no NewCMSRow; rows are made with
    ''' NewRow and set through the indexer. Without a key, a Fill with ClearBeforeFill False appends
    ''' a second copy of every loaded row, so 5 rows become 10.
    ''' </summary>
    Public Class CMSDataTable
        Inherits TypedTable(Of DataRow)

        Public Sub New()
            MyBase.New("CMS")
            Add("Codigo", GetType(String))
            Add("Informe", GetType(String))
            Add("Fecha", GetType(Date))
            Add("TareaPendiente", GetType(Date))
            Add("Satisfactorio", GetType(Boolean))
            Add("Hora", GetType(String))
            Add("Observación", GetType(String))
            Add("Responsable", GetType(String))
            ' Visado and Satisfactorio both start False in rows created in memory.
            Add("Visado", GetType(Boolean))
        End Sub

    End Class

    ''' <summary>
    ''' Holds both an Informes_Codigo and a Control_Codigo column, at indices 0 and 8. Like CMS it
    ''' has no key and plain DataRow rows, so a Fill that does not clear first duplicates every row.
    ''' </summary>
    Public Class ConsultaDataTable
        Inherits TypedTable(Of DataRow)

        Public Sub New()
            MyBase.New("Consulta")
            Add("Informes_Codigo", GetType(String))
            Add("Informe", GetType(String))
            Add("Fecha", GetType(Date))
            Add("Satisfactorio", GetType(Boolean))
            Add("Visado", GetType(Boolean))
            Add("TareaPendiente", GetType(Date))
            Add("Responsable", GetType(String))
            Add("MedidaCorrectiva", GetType(String))
            Add("Control_Codigo", GetType(String))
            Add("Pasado", GetType(Boolean))
        End Sub

    End Class

    ''' <summary>
    ''' The key is the text column Codigo, so each new ControlRow needs a Codigo that no other row
    ''' has before Rows.Add. Indices run from Codigo 0 to Pasado 8. Pasado has no setter in
    ''' ControlRow.
    ''' </summary>
    Public Class ControlDataTable
        Inherits TypedTable(Of ControlRow)

        Public Sub New()
            MyBase.New("Control")
            Add("Codigo", GetType(String))
            Add("Informe", GetType(String))
            Add("Fecha", GetType(Date))
            Add("Satisfactorio", GetType(Boolean))
            Add("Visado", GetType(Boolean))
            Add("TareaPendiente", GetType(Date))
            Add("Responsable", GetType(String))
            Add("MedidaCorrectiva", GetType(String))
            Add("Pasado", GetType(Boolean))
            SetKey("Codigo")
        End Sub

        ''' <summary>
        ''' Returns a detached ControlRow with all three Booleans False. Codigo has no automatic
        ''' value, so it must be set before the row is added.
        ''' </summary>
        Public Function NewControlRow() As ControlRow
            Return CType(NewRow(), ControlRow)
        End Function

    End Class

    ''' <summary>
    ''' The setters cover every column except Pasado, which callers write through the indexer.
    ''' </summary>
    Public Class ControlRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Codigo() As String
            Set(ByVal value As String)
                Me("Codigo") = value
            End Set
        End Property

        Public WriteOnly Property Informe() As String
            Set(ByVal value As String)
                Me("Informe") = value
            End Set
        End Property

        Public WriteOnly Property Fecha() As Date
            Set(ByVal value As Date)
                Me("Fecha") = value
            End Set
        End Property

        Public WriteOnly Property Satisfactorio() As Boolean
            Set(ByVal value As Boolean)
                Me("Satisfactorio") = value
            End Set
        End Property

        Public WriteOnly Property Visado() As Boolean
            Set(ByVal value As Boolean)
                Me("Visado") = value
            End Set
        End Property

        ''' <summary>
        ''' TareaPendiente is a Date column, so only a Date can be stored here; leaving it unset
        ''' keeps DBNull.
        ''' </summary>
        Public WriteOnly Property TareaPendiente() As Date
            Set(ByVal value As Date)
                Me("TareaPendiente") = value
            End Set
        End Property

        Public WriteOnly Property Responsable() As String
            Set(ByVal value As String)
                Me("Responsable") = value
            End Set
        End Property

        Public WriteOnly Property MedidaCorrectiva() As String
            Set(ByVal value As String)
                Me("MedidaCorrectiva") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The key is the Integer column Auto, which counts down from -1 like the Id keys. The columns
    ''' codigo and detalle are written in lower case, and the row's setters use the same spelling.
    ''' </summary>
    Public Class ControlPlagasDataTable
        Inherits TypedTable(Of ControlPlagasRow)

        Public Sub New()
            MyBase.New("ControlPlagas")
            Add("Auto", GetType(Integer))
            Add("codigo", GetType(String))
            Add("detalle", GetType(String))
            Add("Plaga", GetType(Boolean))
            Add("Observación", GetType(String))
            SetKey("Auto")
        End Sub

        ''' <summary>
        ''' Returns a detached ControlPlagasRow with Auto already negative and Plaga set to False.
        ''' </summary>
        Public Function NewControlPlagasRow() As ControlPlagasRow
            Return CType(NewRow(), ControlPlagasRow)
        End Function

    End Class

    Public Class ControlPlagasRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property codigo() As String
            Set(ByVal value As String)
                Me("codigo") = value
            End Set
        End Property

        Public WriteOnly Property detalle() As String
            Set(ByVal value As String)
                Me("detalle") = value
            End Set
        End Property

        Public WriteOnly Property Plaga() As Boolean
            Set(ByVal value As Boolean)
                Me("Plaga") = value
            End Set
        End Property

        Public WriteOnly Property Observación() As String
            Set(ByVal value As String)
                Me("Observación") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Rows are plain DataRow, so N at index 1 and T at index 2 are read and written only through
    ''' the indexer. Id is still a generated countdown key, because SetKey applies to any Integer
    ''' key.
    ''' </summary>
    Public Class DatosDataTable
        Inherits TypedTable(Of DataRow)

        Public Sub New()
            MyBase.New("Datos")
            Add("Id", GetType(Integer))
            Add("N", GetType(String))
            Add("T", GetType(String))
            SetKey("Id")
        End Sub

    End Class

    ''' <summary>
    ''' The key is Codigo, a text column with no automatic value, so each new row needs a distinct
    ''' Codigo before it is added. Duración carries an accent both in the column name and in its
    ''' setter.
    ''' </summary>
    Public Class ExposicionDataTable
        Inherits TypedTable(Of ExposicionRow)

        Public Sub New()
            MyBase.New("Exposicion")
            Add("Codigo", GetType(String))
            Add("Fecha", GetType(Date))
            Add("Expositor", GetType(String))
            Add("TemasTra", GetType(String))
            Add("Duración", GetType(String))
            Add("LugarE", GetType(String))
            Add("Responsable", GetType(String))
            SetKey("Codigo")
        End Sub

        ''' <summary>
        ''' Returns a detached ExposicionRow whose fields are all DBNull until the setters run.
        ''' </summary>
        Public Function NewExposicionRow() As ExposicionRow
            Return CType(NewRow(), ExposicionRow)
        End Function

    End Class

    Public Class ExposicionRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Codigo() As String
            Set(ByVal value As String)
                Me("Codigo") = value
            End Set
        End Property

        Public WriteOnly Property Fecha() As Date
            Set(ByVal value As Date)
                Me("Fecha") = value
            End Set
        End Property

        Public WriteOnly Property Expositor() As String
            Set(ByVal value As String)
                Me("Expositor") = value
            End Set
        End Property

        Public WriteOnly Property TemasTra() As String
            Set(ByVal value As String)
                Me("TemasTra") = value
            End Set
        End Property

        Public WriteOnly Property Duración() As String
            Set(ByVal value As String)
                Me("Duración") = value
            End Set
        End Property

        Public WriteOnly Property LugarE() As String
            Set(ByVal value As String)
                Me("LugarE") = value
            End Set
        End Property

        Public WriteOnly Property Responsable() As String
            Set(ByVal value As String)
                Me("Responsable") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The code column here is named CodigoHEU, not Codigo, so a name lookup must use CodigoHEU.
    ''' </summary>
    Public Class HEUDataTable
        Inherits TypedTable(Of HEURow)

        Public Sub New()
            MyBase.New("HEU")
            Add("Id", GetType(Integer))
            Add("CodigoHEU", GetType(String))
            Add("Detalle", GetType(String))
            Add("Satisfactorio", GetType(Boolean))
            Add("Observación", GetType(String))
            SetKey("Id")
        End Sub

        ''' <summary>
        ''' Returns a detached HEURow with a negative Id and Satisfactorio set to False.
        ''' </summary>
        Public Function NewHEURow() As HEURow
            Return CType(NewRow(), HEURow)
        End Function

    End Class

    Public Class HEURow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property CodigoHEU() As String
            Set(ByVal value As String)
                Me("CodigoHEU") = value
            End Set
        End Property

        Public WriteOnly Property Detalle() As String
            Set(ByVal value As String)
                Me("Detalle") = value
            End Set
        End Property

        Public WriteOnly Property Satisfactorio() As Boolean
            Set(ByVal value As Boolean)
                Me("Satisfactorio") = value
            End Set
        End Property

        Public WriteOnly Property Observación() As String
            Set(ByVal value As String)
                Me("Observación") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Column indices are Id 0, Codigo 1, Fecha 2, PtoTM 3, Lectura 4, LyD 5 and Lectura2 6. An
    ''' unset Double reads as DBNull, not 0, so code that reads Lectura or Lectura2 back has to
    ''' handle DBNull. There is no setter for Fecha.
    ''' </summary>
    Public Class HS02DataTable
        Inherits TypedTable(Of HS02Row)

        Public Sub New()
            MyBase.New("HS02")
            Add("Id", GetType(Integer))
            Add("Codigo", GetType(String))
            Add("Fecha", GetType(Date))
            Add("PtoTM", GetType(String))
            Add("Lectura", GetType(Double))
            Add("LyD", GetType(Boolean))
            Add("Lectura2", GetType(Double))
            SetKey("Id")
        End Sub

        ''' <summary>
        ''' Returns a detached HS02Row with LyD set to False and both readings DBNull.
        ''' </summary>
        Public Function NewHS02Row() As HS02Row
            Return CType(NewRow(), HS02Row)
        End Function

    End Class

    Public Class HS02Row
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Codigo() As String
            Set(ByVal value As String)
                Me("Codigo") = value
            End Set
        End Property

        Public WriteOnly Property PtoTM() As String
            Set(ByVal value As String)
                Me("PtoTM") = value
            End Set
        End Property

        ''' <summary>
        ''' Stores the Double as given; no rounding or range check is applied.
        ''' </summary>
        Public WriteOnly Property Lectura() As Double
            Set(ByVal value As Double)
                Me("Lectura") = value
            End Set
        End Property

        Public WriteOnly Property LyD() As Boolean
            Set(ByVal value As Boolean)
                Me("LyD") = value
            End Set
        End Property

        Public WriteOnly Property Lectura2() As Double
            Set(ByVal value As Double)
                Me("Lectura2") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Spells the column Observacion without an accent, as HS05 and HS20 do, whereas HS04 uses
    ''' Observación. Code that looks columns up by name must use each table's own spelling.
    ''' </summary>
    Public Class HS03DataTable
        Inherits TypedTable(Of HS03Row)

        Public Sub New()
            MyBase.New("HS03")
            Add("Id", GetType(Integer))
            Add("Codigo", GetType(String))
            Add("Detalle", GetType(String))
            Add("Satisfactorio", GetType(Boolean))
            Add("Observacion", GetType(String))
            SetKey("Id")
        End Sub

        Public Function NewHS03Row() As HS03Row
            Return CType(NewRow(), HS03Row)
        End Function

    End Class

    Public Class HS03Row
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Codigo() As String
            Set(ByVal value As String)
                Me("Codigo") = value
            End Set
        End Property

        Public WriteOnly Property Detalle() As String
            Set(ByVal value As String)
                Me("Detalle") = value
            End Set
        End Property

        Public WriteOnly Property Satisfactorio() As Boolean
            Set(ByVal value As Boolean)
                Me("Satisfactorio") = value
            End Set
        End Property

        Public WriteOnly Property Observacion() As String
            Set(ByVal value As String)
                Me("Observacion") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Same columns and order as HS03, but the last column is named Observación.
    ''' </summary>
    Public Class HS04DataTable
        Inherits TypedTable(Of HS04Row)

        Public Sub New()
            MyBase.New("HS04")
            Add("Id", GetType(Integer))
            Add("Codigo", GetType(String))
            Add("Detalle", GetType(String))
            Add("Satisfactorio", GetType(Boolean))
            Add("Observación", GetType(String))
            SetKey("Id")
        End Sub

        Public Function NewHS04Row() As HS04Row
            Return CType(NewRow(), HS04Row)
        End Function

    End Class

    Public Class HS04Row
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Codigo() As String
            Set(ByVal value As String)
                Me("Codigo") = value
            End Set
        End Property

        Public WriteOnly Property Detalle() As String
            Set(ByVal value As String)
                Me("Detalle") = value
            End Set
        End Property

        Public WriteOnly Property Satisfactorio() As Boolean
            Set(ByVal value As Boolean)
                Me("Satisfactorio") = value
            End Set
        End Property

        Public WriteOnly Property Observación() As String
            Set(ByVal value As String)
                Me("Observación") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Same columns and order as HS03, including the unaccented Observacion.
    ''' </summary>
    Public Class HS05DataTable
        Inherits TypedTable(Of HS05Row)

        Public Sub New()
            MyBase.New("HS05")
            Add("Id", GetType(Integer))
            Add("Codigo", GetType(String))
            Add("Detalle", GetType(String))
            Add("Satisfactorio", GetType(Boolean))
            Add("Observacion", GetType(String))
            SetKey("Id")
        End Sub

        Public Function NewHS05Row() As HS05Row
            Return CType(NewRow(), HS05Row)
        End Function

    End Class

    Public Class HS05Row
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Codigo() As String
            Set(ByVal value As String)
                Me("Codigo") = value
            End Set
        End Property

        Public WriteOnly Property Detalle() As String
            Set(ByVal value As String)
                Me("Detalle") = value
            End Set
        End Property

        Public WriteOnly Property Satisfactorio() As Boolean
            Set(ByVal value As Boolean)
                Me("Satisfactorio") = value
            End Set
        End Property

        Public WriteOnly Property Observacion() As String
            Set(ByVal value As String)
                Me("Observacion") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Of its nine columns, HS061Row has setters only for Codigo and Area. Hora, Fumigante, IngAct,
    ''' Dosificacion, MetApli and Efec are all text and are written through the indexer, at indices
    ''' 3 to 8.
    ''' </summary>
    Public Class HS061DataTable
        Inherits TypedTable(Of HS061Row)

        Public Sub New()
            MyBase.New("HS061")
            Add("Id", GetType(Integer))
            Add("Codigo", GetType(String))
            Add("Area", GetType(String))
            Add("Hora", GetType(String))
            Add("Fumigante", GetType(String))
            Add("IngAct", GetType(String))
            Add("Dosificacion", GetType(String))
            Add("MetApli", GetType(String))
            Add("Efec", GetType(String))
            SetKey("Id")
        End Sub

        ''' <summary>
        ''' Returns a detached HS061Row that has only its Id set.
        ''' </summary>
        Public Function NewHS061Row() As HS061Row
            Return CType(NewRow(), HS061Row)
        End Function

    End Class

    Public Class HS061Row
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Codigo() As String
            Set(ByVal value As String)
                Me("Codigo") = value
            End Set
        End Property

        Public WriteOnly Property Area() As String
            Set(ByVal value As String)
                Me("Area") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The four Boolean columns at indices 3 to 6 have names with spaces and an ñ. They have no
    ''' setters, so they are set by exact name or index, and each starts False.
    ''' </summary>
    Public Class HS07DataTable
        Inherits TypedTable(Of HS07Row)

        Public Sub New()
            MyBase.New("HS07")
            Add("Id", GetType(Integer))
            Add("Codigo", GetType(String))
            Add("Detalle", GetType(String))
            Add("Baño de Hombres", GetType(Boolean))
            Add("Baño de Mujeres", GetType(Boolean))
            Add("Vestuario de Hombres", GetType(Boolean))
            Add("Vestuario de Mujeres", GetType(Boolean))
            Add("Observación", GetType(String))
            SetKey("Id")
        End Sub

        ''' <summary>
        ''' Returns a detached HS07Row with a negative Id and all four area flags False.
        ''' </summary>
        Public Function NewHS07Row() As HS07Row
            Return CType(NewRow(), HS07Row)
        End Function

    End Class

    Public Class HS07Row
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Codigo() As String
            Set(ByVal value As String)
                Me("Codigo") = value
            End Set
        End Property

        Public WriteOnly Property Detalle() As String
            Set(ByVal value As String)
                Me("Detalle") = value
            End Set
        End Property

        Public WriteOnly Property Observación() As String
            Set(ByVal value As String)
                Me("Observación") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Rows are plain DataRow with no typed setters. DNI is an Integer column, so a value stored
    ''' there has to convert to Integer or the assignment throws. Asistio starts False.
    ''' </summary>
    Public Class HS08DataTable
        Inherits TypedTable(Of DataRow)

        Public Sub New()
            MyBase.New("HS08")
            Add("Id", GetType(Integer))
            Add("Codigo", GetType(String))
            Add("Nombre", GetType(String))
            Add("DNI", GetType(Integer))
            Add("Cargo", GetType(String))
            Add("Area", GetType(String))
            Add("Asistio", GetType(Boolean))
            Add("Razones", GetType(String))
            SetKey("Id")
        End Sub

    End Class

    ''' <summary>
    ''' Codigo sits at index 4 here rather than 1, so positional reads differ from the other check
    ''' tables. MedidaCorrectiva at index 5 has no setter.
    ''' </summary>
    Public Class HS16DataTable
        Inherits TypedTable(Of HS16Row)

        Public Sub New()
            MyBase.New("HS16")
            Add("Id", GetType(Integer))
            Add("Detalle", GetType(String))
            Add("Satisfactorio", GetType(Boolean))
            Add("NecesitaA", GetType(String))
            Add("Codigo", GetType(String))
            Add("MedidaCorrectiva", GetType(String))
            SetKey("Id")
        End Sub

        ''' <summary>
        ''' Returns a detached HS16Row with a negative Id and Satisfactorio set to False.
        ''' </summary>
        Public Function NewHS16Row() As HS16Row
            Return CType(NewRow(), HS16Row)
        End Function

    End Class

    Public Class HS16Row
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Detalle() As String
            Set(ByVal value As String)
                Me("Detalle") = value
            End Set
        End Property

        Public WriteOnly Property Satisfactorio() As Boolean
            Set(ByVal value As Boolean)
                Me("Satisfactorio") = value
            End Set
        End Property

        Public WriteOnly Property NecesitaA() As String
            Set(ByVal value As String)
                Me("NecesitaA") = value
            End Set
        End Property

        Public WriteOnly Property Codigo() As String
            Set(ByVal value As String)
                Me("Codigo") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Has no Codigo column. EstadoPiso and Disposicion start False, and the remaining columns run
    ''' from index 4 to Responsable at 8.
    ''' </summary>
    Public Class HS19DataTable
        Inherits TypedTable(Of HS19Row)

        Public Sub New()
            MyBase.New("HS19")
            Add("Id", GetType(Integer))
            Add("Fecha", GetType(Date))
            Add("EstadoPiso", GetType(Boolean))
            Add("Disposicion", GetType(Boolean))
            Add("NombreDelTrans", GetType(String))
            Add("NPlaca", GetType(String))
            Add("Desifectante", GetType(String))
            Add("Accion", GetType(String))
            Add("Responsable", GetType(String))
            SetKey("Id")
        End Sub

        ''' <summary>
        ''' Returns a detached HS19Row with both Booleans False and every other field except Id
        ''' DBNull.
        ''' </summary>
        Public Function NewHS19Row() As HS19Row
            Return CType(NewRow(), HS19Row)
        End Function

    End Class

    Public Class HS19Row
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Fecha() As Date
            Set(ByVal value As Date)
                Me("Fecha") = value
            End Set
        End Property

        Public WriteOnly Property EstadoPiso() As Boolean
            Set(ByVal value As Boolean)
                Me("EstadoPiso") = value
            End Set
        End Property

        Public WriteOnly Property Disposicion() As Boolean
            Set(ByVal value As Boolean)
                Me("Disposicion") = value
            End Set
        End Property

        Public WriteOnly Property NombreDelTrans() As String
            Set(ByVal value As String)
                Me("NombreDelTrans") = value
            End Set
        End Property

        Public WriteOnly Property NPlaca() As String
            Set(ByVal value As String)
                Me("NPlaca") = value
            End Set
        End Property

        ''' <summary>
        ''' Writes to the column named Desifectante, the same spelling the table uses at index 6.
        ''' </summary>
        Public WriteOnly Property Desifectante() As String
            Set(ByVal value As String)
                Me("Desifectante") = value
            End Set
        End Property

        Public WriteOnly Property Accion() As String
            Set(ByVal value As String)
                Me("Accion") = value
            End Set
        End Property

        Public WriteOnly Property Responsable() As String
            Set(ByVal value As String)
                Me("Responsable") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Cantidad is an Integer column, so fractional amounts cannot be stored in it. Every column
    ''' after Id has a setter in HS20Row.
    ''' </summary>
    Public Class HS20DataTable
        Inherits TypedTable(Of HS20Row)

        Public Sub New()
            MyBase.New("HS20")
            Add("Id", GetType(Integer))
            Add("Fecha", GetType(Date))
            Add("Cantidad", GetType(Integer))
            Add("Producto", GetType(String))
            Add("NombreT", GetType(String))
            Add("NPlaca", GetType(String))
            Add("NRUC", GetType(String))
            Add("LugarD", GetType(String))
            Add("Observacion", GetType(String))
            Add("Responsable", GetType(String))
            SetKey("Id")
        End Sub

        Public Function NewHS20Row() As HS20Row
            Return CType(NewRow(), HS20Row)
        End Function

    End Class

    Public Class HS20Row
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Fecha() As Date
            Set(ByVal value As Date)
                Me("Fecha") = value
            End Set
        End Property

        ''' <summary>
        ''' Stores the Integer as given. The table puts no range limit on it.
        ''' </summary>
        Public WriteOnly Property Cantidad() As Integer
            Set(ByVal value As Integer)
                Me("Cantidad") = value
            End Set
        End Property

        Public WriteOnly Property Producto() As String
            Set(ByVal value As String)
                Me("Producto") = value
            End Set
        End Property

        Public WriteOnly Property NombreT() As String
            Set(ByVal value As String)
                Me("NombreT") = value
            End Set
        End Property

        Public WriteOnly Property NPlaca() As String
            Set(ByVal value As String)
                Me("NPlaca") = value
            End Set
        End Property

        Public WriteOnly Property NRUC() As String
            Set(ByVal value As String)
                Me("NRUC") = value
            End Set
        End Property

        Public WriteOnly Property LugarD() As String
            Set(ByVal value As String)
                Me("LugarD") = value
            End Set
        End Property

        Public WriteOnly Property Observacion() As String
            Set(ByVal value As String)
                Me("Observacion") = value
            End Set
        End Property

        Public WriteOnly Property Responsable() As String
            Set(ByVal value As String)
                Me("Responsable") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Hora is a Date column here, while Calib and MS keep Hora as text, so code that moves an hour
    ''' between these tables must convert it. Visado starts False.
    ''' </summary>
    Public Class HS21DataTable
        Inherits TypedTable(Of HS21Row)

        Public Sub New()
            MyBase.New("HS21")
            Add("Id", GetType(Integer))
            Add("Codigo", GetType(String))
            Add("Hora", GetType(Date))
            Add("Visado", GetType(Boolean))
            Add("Cliente", GetType(String))
            Add("Observación", GetType(String))
            Add("MC", GetType(String))
            SetKey("Id")
        End Sub

        ''' <summary>
        ''' Returns a detached HS21Row with a negative Id and Visado set to False.
        ''' </summary>
        Public Function NewHS21Row() As HS21Row
            Return CType(NewRow(), HS21Row)
        End Function

    End Class

    Public Class HS21Row
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Codigo() As String
            Set(ByVal value As String)
                Me("Codigo") = value
            End Set
        End Property

        Public WriteOnly Property Hora() As Date
            Set(ByVal value As Date)
                Me("Hora") = value
            End Set
        End Property

        Public WriteOnly Property Visado() As Boolean
            Set(ByVal value As Boolean)
                Me("Visado") = value
            End Set
        End Property

        Public WriteOnly Property Cliente() As String
            Set(ByVal value As String)
                Me("Cliente") = value
            End Set
        End Property

        Public WriteOnly Property Observación() As String
            Set(ByVal value As String)
                Me("Observación") = value
            End Set
        End Property

        Public WriteOnly Property MC() As String
            Set(ByVal value As String)
                Me("MC") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The key is Codigo at index 1, with Informe at index 0 before it. A new InformesRow needs a
    ''' Codigo that no other row has before it is added.
    ''' </summary>
    Public Class InformesDataTable
        Inherits TypedTable(Of InformesRow)

        Public Sub New()
            MyBase.New("Informes")
            Add("Informe", GetType(String))
            Add("Codigo", GetType(String))
            Add("Categoría", GetType(String))
            SetKey("Codigo")
        End Sub

        ''' <summary>
        ''' Returns a detached InformesRow with no key value set.
        ''' </summary>
        Public Function NewInformesRow() As InformesRow
            Return CType(NewRow(), InformesRow)
        End Function

    End Class

    Public Class InformesRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Informe() As String
            Set(ByVal value As String)
                Me("Informe") = value
            End Set
        End Property

        Public WriteOnly Property Codigo() As String
            Set(ByVal value As String)
                Me("Codigo") = value
            End Set
        End Property

        Public WriteOnly Property Categoría() As String
            Set(ByVal value As String)
                Me("Categoría") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The key is Codigo, so the table holds at most one row per Codigo, and a second row with the
    ''' same Codigo is rejected on Rows.Add.
    ''' </summary>
    Public Class MSDataTable
        Inherits TypedTable(Of MSRow)

        Public Sub New()
            MyBase.New("MS")
            Add("Codigo", GetType(String))
            Add("Satisfactorio", GetType(Boolean))
            Add("Hora", GetType(String))
            Add("Observación", GetType(String))
            SetKey("Codigo")
        End Sub

        ''' <summary>
        ''' Returns a detached MSRow with Satisfactorio set to False. Codigo must be set before the
        ''' row is added.
        ''' </summary>
        Public Function NewMSRow() As MSRow
            Return CType(NewRow(), MSRow)
        End Function

    End Class

    Public Class MSRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public WriteOnly Property Codigo() As String
            Set(ByVal value As String)
                Me("Codigo") = value
            End Set
        End Property

        Public WriteOnly Property Satisfactorio() As Boolean
            Set(ByVal value As Boolean)
                Me("Satisfactorio") = value
            End Set
        End Property

        Public WriteOnly Property Hora() As String
            Set(ByVal value As String)
                Me("Hora") = value
            End Set
        End Property

        Public WriteOnly Property Observación() As String
            Set(ByVal value As String)
                Me("Observación") = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The key is the Password column, so no two rows may share a Password, and a row cannot be
    ''' added without one. The seven Boolean columns from index 3 to 9 each start False in rows
    ''' created in memory.
    ''' </summary>
    Public Class SeguridadDataTable
        Inherits TypedTable(Of SeguridadRow)

        Public Sub New()
            MyBase.New("Seguridad")
            Add("Password", GetType(String))
            Add("Responsable", GetType(String))
            Add("Area", GetType(String))
            Add("HS", GetType(Boolean))
            Add("ViHS", GetType(Boolean))
            Add("MS", GetType(Boolean))
            Add("ViMS", GetType(Boolean))
            Add("Calib", GetType(Boolean))
            Add("ViCalib", GetType(Boolean))
            Add("Consulta", GetType(Boolean))
            SetKey("Password")
        End Sub

        ''' <summary>
        ''' Returns a detached SeguridadRow with every Boolean flag False and the text fields
        ''' DBNull.
        ''' </summary>
        Public Function NewSeguridadRow() As SeguridadRow
            Return CType(NewRow(), SeguridadRow)
        End Function

    End Class

    Public Class SeguridadRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        ''' <summary>
        ''' Sets the key column. Changing it on a row already in the table is checked against the
        ''' other rows' keys at once.
        ''' </summary>
        Public WriteOnly Property Password() As String
            Set(ByVal value As String)
                Me("Password") = value
            End Set
        End Property

        Public WriteOnly Property Responsable() As String
            Set(ByVal value As String)
                Me("Responsable") = value
            End Set
        End Property

        Public WriteOnly Property Area() As String
            Set(ByVal value As String)
                Me("Area") = value
            End Set
        End Property

        ''' <summary>
        ''' Each of these Boolean setters overwrites the False default, so a flag that is never set
        ''' stays False.
        ''' </summary>
        Public WriteOnly Property HS() As Boolean
            Set(ByVal value As Boolean)
                Me("HS") = value
            End Set
        End Property

        Public WriteOnly Property ViHS() As Boolean
            Set(ByVal value As Boolean)
                Me("ViHS") = value
            End Set
        End Property

        Public WriteOnly Property MS() As Boolean
            Set(ByVal value As Boolean)
                Me("MS") = value
            End Set
        End Property

        Public WriteOnly Property ViMS() As Boolean
            Set(ByVal value As Boolean)
                Me("ViMS") = value
            End Set
        End Property

        Public WriteOnly Property Calib() As Boolean
            Set(ByVal value As Boolean)
                Me("Calib") = value
            End Set
        End Property

        Public WriteOnly Property ViCalib() As Boolean
            Set(ByVal value As Boolean)
                Me("ViCalib") = value
            End Set
        End Property

        Public WriteOnly Property Consulta() As Boolean
            Set(ByVal value As Boolean)
                Me("Consulta") = value
            End Set
        End Property

    End Class

End Class

Namespace APPCCDataSet1TableAdapters

    ''' <summary>
    ''' Fills a table with every row of the database table of the same name, and saves its added, changed and deleted
    ''' rows by primary key, over the connection in My.Settings.
    ''' </summary>
    Public MustInherit Class TableAdapter(Of TTable As DataTable)
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Built once per adapter and used by both Fill and Update. The command builder also
        ''' derives the INSERT, UPDATE and DELETE statements from it.
        ''' </summary>
        Private ReadOnly selectCommandText As String

        ''' <summary>
        ''' Brackets delimit the table name as an identifier; for example, Calib gives SELECT * FROM
        ''' [Calib]. ClearBeforeFill starts True, so by default a Fill replaces the table's
        ''' contents.
        ''' </summary>
        Protected Sub New(ByVal tableName As String)
            selectCommandText = "SELECT * FROM [" & tableName & "]"
            ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' When False, Fill keeps the existing rows and merges or appends the loaded ones, as
        ''' described at Fill.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean

        ''' <summary>
        ''' Clearing first also discards any unsaved changes in the table. Each call creates a new
        ''' adapter and connection from My.Settings.APPCCConnectionString; the adapter opens the
        ''' connection and closes it once reading ends. Returns the number of rows read, for example
        ''' 12 for a source of 12 rows. Loaded rows are accepted, so they start Unchanged. With
        ''' ClearBeforeFill False, keyed tables refresh matching rows, while CMS and Consulta append
        ''' copies.
        ''' </summary>
        Public Function Fill(ByVal dataTable As TTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return New OleDbDataAdapter(selectCommandText, My.Settings.APPCCConnectionString).Fill(dataTable)
        End Function

        ''' <summary>
        ''' Rows in the Added, Modified and Deleted states become INSERT, UPDATE and DELETE
        ''' statements; Unchanged rows are skipped. Returns the number of rows saved, and each saved
        ''' row is accepted afterwards. With no transaction involved, a row that fails stops the
        ''' call with an exception, and the rows sent before it stay saved.
        ''' </summary>
        Public Function Update(ByVal dataTable As TTable) As Integer
            Dim adapter As New OleDbDataAdapter(selectCommandText, My.Settings.APPCCConnectionString)
            ' The builder attaches itself to the adapter and supplies the change commands when
            ' Update runs, so it must exist before adapter.Update. It reads the key from the
            ' database schema that the SELECT returns, and UPDATE and DELETE need that key.
            Dim builder As New OleDbCommandBuilder(adapter)
            ' OverwriteChanges makes each WHERE clause match on the key alone. A save therefore
            ' overwrites whatever another user wrote to the row since it was filled, instead of
            ' failing with a concurrency error.
            builder.ConflictOption = ConflictOption.OverwriteChanges
            Return adapter.Update(dataTable)
        End Function

    End Class

    ''' <summary>
    ''' Each concrete adapter only fixes the database table name, which must equal the name of the
    ''' database table or query. Its Fill and Update accept only the matching typed table.
    ''' </summary>
    Public Class CalibTableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.CalibDataTable)

        Public Sub New()
            MyBase.New("Calib")
        End Sub

    End Class

    ''' <summary>
    ''' Reads and saves CMS. Because CMSDataTable has no key, repeated fills need ClearBeforeFill
    ''' left True to avoid duplicate rows.
    ''' </summary>
    Public Class CMSTableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.CMSDataTable)

        Public Sub New()
            MyBase.New("CMS")
        End Sub

    End Class

    ''' <summary>
    ''' Reads Consulta into ConsultaDataTable, which also has no key, so the same care with
    ''' ClearBeforeFill applies.
    ''' </summary>
    Public Class ConsultaTableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.ConsultaDataTable)

        Public Sub New()
            MyBase.New("Consulta")
        End Sub

    End Class

    ''' <summary>
    ''' Reads and saves Control, with rows keyed by their text Codigo.
    ''' </summary>
    Public Class ControlTableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.ControlDataTable)

        Public Sub New()
            MyBase.New("Control")
        End Sub

    End Class

    ''' <summary>
    ''' Reads and saves ControlPlagas, whose key is the Integer Auto column.
    ''' </summary>
    Public Class ControlPlagasTableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.ControlPlagasDataTable)

        Public Sub New()
            MyBase.New("ControlPlagas")
        End Sub

    End Class

    ''' <summary>
    ''' Reads and saves Datos. Its rows are plain DataRow, but Fill and Update handle them like any
    ''' other table.
    ''' </summary>
    Public Class DatosTableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.DatosDataTable)

        Public Sub New()
            MyBase.New("Datos")
        End Sub

    End Class

    Public Class ExposicionTableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.ExposicionDataTable)

        Public Sub New()
            MyBase.New("Exposicion")
        End Sub

    End Class

    Public Class HEUTableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HEUDataTable)

        Public Sub New()
            MyBase.New("HEU")
        End Sub

    End Class

    ''' <summary>
    ''' Reads and saves HS02, including its two Double reading columns.
    ''' </summary>
    Public Class HS02TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS02DataTable)

        Public Sub New()
            MyBase.New("HS02")
        End Sub

    End Class

    Public Class HS03TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS03DataTable)

        Public Sub New()
            MyBase.New("HS03")
        End Sub

    End Class

    Public Class HS04TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS04DataTable)

        Public Sub New()
            MyBase.New("HS04")
        End Sub

    End Class

    Public Class HS05TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS05DataTable)

        Public Sub New()
            MyBase.New("HS05")
        End Sub

    End Class

    ''' <summary>
    ''' The database table name HS061 must match the one used in the typed set.
    ''' </summary>
    Public Class HS061TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS061DataTable)

        Public Sub New()
            MyBase.New("HS061")
        End Sub

    End Class

    Public Class HS07TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS07DataTable)

        Public Sub New()
            MyBase.New("HS07")
        End Sub

    End Class

    Public Class HS08TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS08DataTable)

        Public Sub New()
            MyBase.New("HS08")
        End Sub

    End Class

    ''' <summary>
    ''' HS10 to HS15 each get their own adapter, even though their tables share one layout, because
    ''' every adapter names a different database table.
    ''' </summary>
    Public Class HS10TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS10DataTable)

        Public Sub New()
            MyBase.New("HS10")
        End Sub

    End Class

    Public Class HS11TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS11DataTable)

        Public Sub New()
            MyBase.New("HS11")
        End Sub

    End Class

    Public Class HS12TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS12DataTable)

        Public Sub New()
            MyBase.New("HS12")
        End Sub

    End Class

    Public Class HS13TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS13DataTable)

        Public Sub New()
            MyBase.New("HS13")
        End Sub

    End Class

    Public Class HS14TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS14DataTable)

        Public Sub New()
            MyBase.New("HS14")
        End Sub

    End Class

    ''' <summary>
    ''' Last of the six area adapters. It reads and writes only the HS15 table.
    ''' </summary>
    Public Class HS15TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS15DataTable)

        Public Sub New()
            MyBase.New("HS15")
        End Sub

    End Class

    Public Class HS16TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS16DataTable)

        Public Sub New()
            MyBase.New("HS16")
        End Sub

    End Class

    Public Class HS19TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS19DataTable)

        Public Sub New()
            MyBase.New("HS19")
        End Sub

    End Class

    Public Class HS20TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS20DataTable)

        Public Sub New()
            MyBase.New("HS20")
        End Sub

    End Class

    ''' <summary>
    ''' Reads and saves HS21, whose Hora column is a Date.
    ''' </summary>
    Public Class HS21TableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.HS21DataTable)

        Public Sub New()
            MyBase.New("HS21")
        End Sub

    End Class

    ''' <summary>
    ''' Reads and saves Informes, whose rows are keyed by Codigo.
    ''' </summary>
    Public Class InformesTableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.InformesDataTable)

        Public Sub New()
            MyBase.New("Informes")
        End Sub

    End Class

    ''' <summary>
    ''' Reads and saves MS. On Update, at most one row per Codigo reaches the database, because the
    ''' table key rejects duplicates earlier.
    ''' </summary>
    Public Class MSTableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.MSDataTable)

        Public Sub New()
            MyBase.New("MS")
        End Sub

    End Class

    ''' <summary>
    ''' Reads and saves Seguridad. A Fill loads every row, Password column included, and Update
    ''' writes rows back matched on Password, which is the table's key.
    ''' </summary>
    Public Class SeguridadTableAdapter
        Inherits TableAdapter(Of APPCCDataSet1.SeguridadDataTable)

        Public Sub New()
            MyBase.New("Seguridad")
        End Sub

    End Class

End Namespace
