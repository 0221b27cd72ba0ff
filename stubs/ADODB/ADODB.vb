' Stand-in for the ADODB (ActiveX Data Objects) library, which is COM and not available here.
' It keeps only the members the program and the print library use, and does the real work over
' a SQLite database file through Mono.Data.Sqlite. Connection strings are SQLite ones, e.g.
' "Data Source=CU2021.db;Version=3;".
Imports System.Data
Imports Mono.Data.Sqlite

Namespace ADODB

    Public Enum CursorTypeEnum
        adOpenForwardOnly = 0
        adOpenKeyset = 1
        adOpenDynamic = 2
        adOpenStatic = 3
    End Enum

    Public Enum LockTypeEnum
        adLockReadOnly = 1
        adLockPessimistic = 2
        adLockOptimistic = 3
        adLockBatchOptimistic = 4
    End Enum

    Public Enum ObjectStateEnum
        adStateClosed = 0
        adStateOpen = 1
    End Enum

    Public Class Connection
        Private mDb As SqliteConnection

        Public Sub Open(ByVal ConnectionString As String)
            Close()
            mDb = New SqliteConnection(ConnectionString)
            mDb.Open()
        End Sub

        Public Sub Close()
            If mDb IsNot Nothing Then mDb.Close()
            mDb = Nothing
        End Sub

        Public ReadOnly Property State As ObjectStateEnum
            Get
                Return If(mDb Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
            End Get
        End Property

        ''' <summary>The open SQLite connection, for callers that fill DataSets from the same file.</summary>
        Public ReadOnly Property SqliteConnection As SqliteConnection
            Get
                Return mDb
            End Get
        End Property
    End Class

    ''' <summary>A read-only recordset: Open reads every row of the query, then the caller walks them.</summary>
    Public Class Recordset
        Private mRighe As DataTable
        Private mPosizione As Integer

        Public Sub Open(ByVal Source As Object, ByVal ActiveConnection As Connection, Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenForwardOnly, Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockReadOnly)
            If ActiveConnection Is Nothing OrElse ActiveConnection.SqliteConnection Is Nothing Then
                Throw New InvalidOperationException("Connessione al database non aperta.")
            End If
            mRighe = New DataTable()
            Using Comando As New SqliteCommand(CStr(Source), ActiveConnection.SqliteConnection)
                Using Lettore As SqliteDataReader = Comando.ExecuteReader()
                    For i As Integer = 0 To Lettore.FieldCount - 1
                        mRighe.Columns.Add(Lettore.GetName(i), Lettore.GetFieldType(i))
                    Next
                    Dim Valori(Lettore.FieldCount - 1) As Object
                    Do While Lettore.Read()
                        Lettore.GetValues(Valori)
                        mRighe.Rows.Add(Valori)
                    Loop
                End Using
            End Using
            mPosizione = 0
        End Sub

        Public ReadOnly Property EOF As Boolean
            Get
                Return mRighe Is Nothing OrElse mPosizione >= mRighe.Rows.Count
            End Get
        End Property

        Public Sub MoveNext()
            If EOF Then Throw New InvalidOperationException("Il recordset è alla fine.")
            mPosizione += 1
        End Sub

        Public Sub Close()
            mRighe = Nothing
        End Sub

        Public ReadOnly Property State As ObjectStateEnum
            Get
                Return If(mRighe Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
            End Get
        End Property

        Public ReadOnly Property Fields As Fields
            Get
                If EOF Then Throw New InvalidOperationException("Nessun record corrente.")
                Return New Fields(mRighe.Rows(mPosizione))
            End Get
        End Property

        ''' <summary>rs!NAME reads the value of the field NAME of the current record.</summary>
        Default Public ReadOnly Property Item(ByVal Nome As String) As Object
            Get
                Return Fields(Nome).Value
            End Get
        End Property
    End Class

    Public Class RecordsetClass
        Inherits Recordset
    End Class

    Public Class Fields
        Private ReadOnly mRiga As DataRow

        Friend Sub New(ByVal Riga As DataRow)
            mRiga = Riga
        End Sub

        ''' <summary>Field names are matched without regard to case, as in ADO.</summary>
        Default Public ReadOnly Property Item(ByVal Nome As String) As Field
            Get
                If Not mRiga.Table.Columns.Contains(Nome) Then
                    Throw New ArgumentException("Campo '" & Nome & "' non trovato.")
                End If
                Return New Field(mRiga(Nome))
            End Get
        End Property
    End Class

    Public Class Field
        Public ReadOnly Property Value As Object

        Friend Sub New(ByVal Valore As Object)
            Value = Valore
        End Sub
    End Class

End Namespace
