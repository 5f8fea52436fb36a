Imports Mono.Data.Sqlite

Namespace BVFngDataSetTableAdapters

    ''' <summary>
    ''' Fills one table of BVFngDataSet from the SQLite database that My.Settings.BVFngConnectionString names, and
    ''' saves its changes back. The first time it finds the database empty it creates it from BVFng.sql.
    ''' </summary>
    Public MustInherit Class SqliteTableAdapter
        Inherits Component

        ''' <summary>
        ''' The table name used in the SELECT. For NOGDcgw_TableAdapter it keeps its trailing space,
        ''' so it matches the DataSet table and the database table exactly.
        ''' </summary>
        Private ReadOnly tableName As String

        ''' <summary>
        ''' Only subclasses can construct an adapter, and each subclass fixes one table name. That
        ''' name must equal the key BVFngDataSet uses in Tables(...).
        ''' </summary>
        Protected Sub New(tableName As String)
            Me.tableName = tableName
        End Sub

        ''' <summary>
        ''' True by default, so a second Fill replaces the table's rows instead of merging the
        ''' fetched rows into the ones already there.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Each call opens its own connection, so the first Fill or Update against an empty
        ''' database also creates the schema. The connection and adapter are disposed before
        ''' returning. The result is the number of rows the adapter reports as loaded.
        ''' </summary>
        Public Function Fill(dataTable As DataTable) As Integer
            ' Clearing happens before the connection opens, so a failed open still leaves the
            ' table empty.
            If ClearBeforeFill Then dataTable.Clear()
            Using connection = OpenConnection(), adapter = CreateAdapter(connection)
                Return adapter.Fill(dataTable)
            End Using
        End Function

        ''' <summary>
        ''' The command builder derives INSERT, UPDATE and DELETE commands from the adapter's SELECT
        ''' *. It stays in the Using block so those commands exist while adapter.Update runs. The
        ''' result is the number of rows the update affected.
        ''' </summary>
        Public Function Update(dataTable As DataTable) As Integer
            Using connection = OpenConnection(), adapter = CreateAdapter(connection), builder As New SqliteCommandBuilder(adapter)
                ' With OverwriteChanges, the generated UPDATE and DELETE match rows by key rather
                ' than by every original value. A row changed in the database since the Fill is
                ' overwritten instead of raising a concurrency error.
                builder.ConflictOption = ConflictOption.OverwriteChanges
                Return adapter.Update(dataTable)
            End Using
        End Function

        Private Function CreateAdapter(connection As SqliteConnection) As SqliteDataAdapter
            ' The double quotes make SQLite read the name as an identifier, which lets the
            ' space-ended "NOGDcgw " work.
            Return New SqliteDataAdapter("SELECT * FROM """ & tableName & """", connection)
        End Function

        ''' <summary>
        ''' Shared and stateless: every Fill and Update gets a fresh open connection, and the caller
        ''' owns and disposes it.
        ''' </summary>
        Private Shared Function OpenConnection() As SqliteConnection
            Dim connection As New SqliteConnection(My.Settings.BVFngConnectionString)
            connection.Open()
            ' sqlite_master lists the database's schema objects. A count of 0 means nothing has
            ' been created yet, so the script runs only once per database and later opens skip it.
            Using check As New SqliteCommand("SELECT count(*) FROM sqlite_master", connection)
                If CLng(check.ExecuteScalar()) = 0 Then
                    ' The whole embedded script is read and sent as a single command. The resource
                    ' name must match the assembly's embedded BVFng.sql.
                    Using script As New IO.StreamReader(GetType(SqliteTableAdapter).Assembly.GetManifestResourceStream("eDiary4U.BVFng.sql")),
                          create As New SqliteCommand(script.ReadToEnd(), connection)
                        create.ExecuteNonQuery()
                    End Using
                End If
            End Using
            ' Returned still open; Fill and Update close it through their Using blocks.
            Return connection
        End Function
    End Class

    Public Class GPT1257jwpsenTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("GPT1257jwpsen")
        End Sub
    End Class

    Public Class VCFSTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("VCFS")
        End Sub
    End Class

    Public Class BOCDTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("BOCD")
        End Sub
    End Class

    Public Class SdnwqiTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Sdnwqi")
        End Sub
    End Class

    Public Class GDggTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("GDgg")
        End Sub
    End Class

    Public Class DJTooP279LKTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("DJTooP279LK")
        End Sub
    End Class

    Public Class NOGDcgw_TableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            ' The trailing space is required: the adapter's SELECT and the DataSet table both use
            ' "NOGDcgw " with the space.
            MyBase.New("NOGDcgw ")
        End Sub
    End Class

    Public Class OhfeiTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("Ohfei")
        End Sub
    End Class

    ''' <summary>Declared by ForgotPwd's designer; no form fills it.</summary>
    Public Class hzcviTableAdapter
        Inherits Component
    End Class

    ''' <summary>
    ''' Holds the adapters that ImpContacts' designer hands it. Nothing calls it to save; adapters that no file
    ''' names share the type Object.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits Component

        ''' <summary>
        ''' The only value, so UpdateOrder can only be InsertUpdateDelete.
        ''' </summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property UpdateOrder As UpdateOrderOption
        Public Property BOCDTableAdapter As BOCDTableAdapter
        Public Property DJTooP279LKTableAdapter As DJTooP279LKTableAdapter
        Public Property GDggTableAdapter As GDggTableAdapter
        Public Property GPT1257jwpsenTableAdapter As GPT1257jwpsenTableAdapter
        Public Property hzcviTableAdapter As hzcviTableAdapter
        Public Property NOGDcgw_TableAdapter As NOGDcgw_TableAdapter
        Public Property OhfeiTableAdapter As OhfeiTableAdapter
        Public Property SdnwqiTableAdapter As SdnwqiTableAdapter
        Public Property VCFSTableAdapter As VCFSTableAdapter
        Public Property AWTGG25nkvbfTableAdapter As Object
        Public Property bvjbdTableAdapter As Object
        Public Property bvjbjTableAdapter As Object
        Public Property bvjbjvTableAdapter As Object
        Public Property bwowtTableAdapter As Object
        Public Property dhfvdvTableAdapter As Object
        Public Property dvdhfvhTableAdapter As Object
        Public Property EfvewTableAdapter As Object
        Public Property egfbfTableAdapter As Object
        Public Property fdgvfgTableAdapter As Object
        Public Property fdvsbdTableAdapter As Object
        Public Property FebcbTableAdapter As Object
        Public Property fjebgTableAdapter As Object
        Public Property fvhjbfhTableAdapter As Object
        Public Property GCDGcgTableAdapter As Object
        Public Property HCVHvdhTableAdapter As Object
        Public Property HDHfTableAdapter As Object
        Public Property hvdhhTableAdapter As Object
        Public Property hvjadTableAdapter As Object
        Public Property jbgjdfbTableAdapter As Object
        Public Property KsWesaj99KTableAdapter As Object
        Public Property mnfigTableAdapter As Object
        Public Property sdbfgtTableAdapter As Object
        Public Property sdjfvsdjTableAdapter As Object
        Public Property VCsvvTableAdapter As Object
        Public Property vdsjvbvTableAdapter As Object
        Public Property vhhsTableAdapter As Object
        Public Property vjbjvfTableAdapter As Object
        Public Property vsdhvdshTableAdapter As Object
        Public Property ZbdfbTableAdapter As Object
    End Class
End Namespace
