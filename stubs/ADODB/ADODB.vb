' Stand-in for the ADO recordset library (ADODB, a COM library that cannot be had here).
' An in-memory Recordset with only the members FatturaPaDtoNetCOM calls, plus MoveNext, EOF
' and a field's Name and Value to read the rows back. Enum values are ADO's own numbers.
Namespace ADODB

    Public Enum CursorLocationEnum
        adUseNone = 1
        adUseServer = 2
        adUseClient = 3
    End Enum

    Public Enum CursorTypeEnum
        adOpenUnspecified = -1
        adOpenForwardOnly = 0
        adOpenKeyset = 1
        adOpenDynamic = 2
        adOpenStatic = 3
    End Enum

    Public Enum LockTypeEnum
        adLockUnspecified = -1
        adLockReadOnly = 1
        adLockPessimistic = 2
        adLockOptimistic = 3
        adLockBatchOptimistic = 4
    End Enum

    Public Enum FieldAttributeEnum
        adFldUnspecified = -1
        adFldIsNullable = 32
    End Enum

    Public Enum DataTypeEnum
        adEmpty = 0
        adSmallInt = 2
        adInteger = 3
        adSingle = 4
        adDouble = 5
        adCurrency = 6
        adDate = 7
        adBoolean = 11
        adDecimal = 14
        adTinyInt = 16
        adUnsignedTinyInt = 17
        adUnsignedSmallInt = 18
        adUnsignedInt = 19
        adBigInt = 20
        adUnsignedBigInt = 21
        adChar = 129
        adVarWChar = 202
    End Enum

    Public Class Recordset
        Friend ReadOnly Rows As New List(Of Object())
        Friend Position As Integer = -1
        Private mOpen As Boolean

        Public Sub New()
            Fields = New Fields(Me)
        End Sub

        Public Property CursorLocation As CursorLocationEnum = CursorLocationEnum.adUseServer
        Public Property DataMember As String
        Public ReadOnly Property Fields As Fields

        ''' <summary>
        ''' Without a source the recordset is built from the appended fields and starts empty.
        ''' </summary>
        Public Sub Open(Optional Source As Object = Nothing, Optional ActiveConnection As Object = Nothing,
                        Optional CursorType As CursorTypeEnum = CursorTypeEnum.adOpenUnspecified,
                        Optional LockType As LockTypeEnum = LockTypeEnum.adLockUnspecified, Optional Options As Integer = -1)
            ' Source, connection, cursor type, lock type and options are all ignored here, whereas
            ' real ADO runs the source against the connection.
            If mOpen Then Throw New InvalidOperationException("Recordset already open")
            mOpen = True
        End Sub

        Public Sub AddNew()
            If Not mOpen Then Throw New InvalidOperationException("Recordset is closed")
            Rows.Add(New Object(Fields.Count - 1) {})
            Position = Rows.Count - 1
        End Sub

        Public ReadOnly Property RecordCount As Integer
            Get
                ' This always gives the stored row count, whereas ADO can report -1 when the
                ' cursor cannot count its records.
                Return Rows.Count
            End Get
        End Property

        Public ReadOnly Property EOF As Boolean
            Get
                Return Position < 0 OrElse Position >= Rows.Count
            End Get
        End Property

        Public Sub MoveFirst()
            Position = If(Rows.Count > 0, 0, -1)
        End Sub

        Public Sub MoveNext()
            If EOF Then Throw New InvalidOperationException("EOF")
            Position += 1
        End Sub
    End Class

    Public Class Fields
        Private ReadOnly mRs As Recordset
        Private ReadOnly mItems As New List(Of Field)

        Friend Sub New(rs As Recordset)
            mRs = rs
        End Sub

        Public Sub Append(Name As String, Type As DataTypeEnum, Optional DefinedSize As Integer = 0,
                          Optional Attrib As FieldAttributeEnum = FieldAttributeEnum.adFldUnspecified)
            ' Real ADO rejects Append on any open recordset, but this stub refuses only once rows
            ' exist, and it ignores the type, size and attributes.
            If mRs.Rows.Count > 0 Then Throw New InvalidOperationException("Recordset already holds records")
            mItems.Add(New Field(mRs, mItems.Count, Name))
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mItems.Count
            End Get
        End Property

        ''' <summary>
        ''' Fields are looked up by ordinal only, whereas ADO also accepts a field name.
        ''' </summary>
        Default Public ReadOnly Property Item(Index As Integer) As Field
            Get
                If Index < 0 OrElse Index >= mItems.Count Then Throw New IndexOutOfRangeException()
                Return mItems(Index)
            End Get
        End Property
    End Class

    Public Class Field
        Private ReadOnly mRs As Recordset
        Private ReadOnly mIndex As Integer

        Friend Sub New(rs As Recordset, index As Integer, name As String)
            mRs = rs
            mIndex = index
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String
        Public Property Precision As Byte
        Public Property NumericScale As Byte

        Public Property Value As Object
            Get
                If mRs.EOF Then Throw New InvalidOperationException("No current record")
                Return mRs.Rows(mRs.Position)(mIndex)
            End Get
            Set(value As Object)
                If mRs.EOF Then Throw New InvalidOperationException("No current record")
                mRs.Rows(mRs.Position)(mIndex) = value
            End Set
        End Property
    End Class

End Namespace
