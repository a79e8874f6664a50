' Stand-in for the Access/Jet OLE DB provider: parameters (bound by position) and their collection.
Imports System.ComponentModel
Imports System.Data.Common

Namespace System.Data.OleDb

    ''' <summary>
    ''' Imitates the OLE DB parameter types. OleDbParameter keeps its settings in plain fields and
    ''' translates between OleDbType and DbType. It infers OleDbType from each assigned Value until
    ''' a type is set explicitly, and SqliteValue turns the value into the form the SQLite tables
    ''' hold. OleDbParameterCollection is a list of parameters whose names are matched
    ''' case-insensitively.
    ''' </summary>
    Public Enum OleDbType
        Empty = 0
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        BSTR = 8
        IDispatch = 9
        [Error] = 10
        [Boolean] = 11
        [Variant] = 12
        IUnknown = 13
        [Decimal] = 14
        TinyInt = 16
        UnsignedTinyInt = 17
        UnsignedSmallInt = 18
        UnsignedInt = 19
        BigInt = 20
        UnsignedBigInt = 21
        Filetime = 64
        Guid = 72
        Binary = 128
        [Char] = 129
        WChar = 130
        Numeric = 131
        DBDate = 133
        DBTime = 134
        DBTimeStamp = 135
        PropVariant = 138
        VarNumeric = 139
        VarChar = 200
        LongVarChar = 201
        VarWChar = 202
        LongVarWChar = 203
        VarBinary = 204
        LongVarBinary = 205
    End Enum

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter
        Implements ICloneable

        Private _name As String = ""
        Private _type As OleDbType = OleDbType.VarWChar
        Private _typeSet As Boolean
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _nullable As Boolean
        Private _size As Integer
        Private _sourceColumn As String = ""
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current
        Private _nullMapping As Boolean
        Private _value As Object
        Private _precision As Byte
        Private _scale As Byte

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            _name = name
            Me.Value = value
        End Sub

        Public Sub New(name As String, dataType As OleDbType)
            _name = name
            OleDbType = dataType
        End Sub

        Public Sub New(name As String, dataType As OleDbType, size As Integer)
            Me.New(name, dataType)
            _size = size
        End Sub

        Public Sub New(name As String, dataType As OleDbType, size As Integer, srcColumn As String)
            Me.New(name, dataType, size)
            _sourceColumn = srcColumn
        End Sub

        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean,
                       precision As Byte, scale As Byte, srcColumn As String, srcVersion As DataRowVersion, value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            _direction = direction
            _nullable = isNullable
            _precision = precision
            _scale = scale
            _sourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection,
                       precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion,
                       sourceColumnNullMapping As Boolean, value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            _direction = direction
            _precision = precision
            _scale = scale
            _sourceVersion = sourceVersion
            _nullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Overrides Property ParameterName As String
            Get
                Return _name
            End Get
            Set(v As String)
                _name = If(v, "")
            End Set
        End Property

        Public Property OleDbType As OleDbType
            Get
                Return _type
            End Get
            Set(v As OleDbType)
                _type = v
                _typeSet = True
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Select Case _type
                    Case OleDbType.SmallInt : Return DbType.Int16
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.BigInt : Return DbType.Int64
                    Case OleDbType.TinyInt, OleDbType.UnsignedTinyInt : Return DbType.Byte
                    Case OleDbType.Single : Return DbType.Single
                    Case OleDbType.Double : Return DbType.Double
                    Case OleDbType.Currency : Return DbType.Currency
                    Case OleDbType.Decimal, OleDbType.Numeric, OleDbType.VarNumeric : Return DbType.Decimal
                    Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp, OleDbType.Filetime : Return DbType.DateTime
                    Case OleDbType.DBTime : Return DbType.Time
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case OleDbType.Guid : Return DbType.Guid
                    Case OleDbType.Binary, OleDbType.VarBinary, OleDbType.LongVarBinary : Return DbType.Binary
                    Case OleDbType.Char, OleDbType.VarChar, OleDbType.LongVarChar : Return DbType.AnsiString
                    Case OleDbType.Variant : Return DbType.Object
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(v As DbType)
                Select Case v
                    Case DbType.Int16 : OleDbType = OleDbType.SmallInt
                    Case DbType.Int32 : OleDbType = OleDbType.Integer
                    Case DbType.Int64 : OleDbType = OleDbType.BigInt
                    Case DbType.Byte : OleDbType = OleDbType.UnsignedTinyInt
                    Case DbType.Single : OleDbType = OleDbType.Single
                    Case DbType.Double : OleDbType = OleDbType.Double
                    Case DbType.Currency : OleDbType = OleDbType.Currency
                    Case DbType.Decimal, DbType.VarNumeric : OleDbType = OleDbType.Decimal
                    Case DbType.Date, DbType.DateTime, DbType.DateTime2, DbType.DateTimeOffset : OleDbType = OleDbType.Date
                    Case DbType.Time : OleDbType = OleDbType.DBTime
                    Case DbType.Boolean : OleDbType = OleDbType.Boolean
                    Case DbType.Guid : OleDbType = OleDbType.Guid
                    Case DbType.Binary : OleDbType = OleDbType.VarBinary
                    Case DbType.AnsiString, DbType.AnsiStringFixedLength : OleDbType = OleDbType.VarChar
                    Case DbType.Object : OleDbType = OleDbType.Variant
                    ' The real class maps DbType SByte, UInt16, UInt32 and UInt64 to TinyInt,
                    ' UnsignedSmallInt, UnsignedInt and UnsignedBigInt, but here all four fall to
                    ' VarWChar.
                    Case Else : OleDbType = OleDbType.VarWChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            ' Unlike the real OleDbParameter, which goes back to inferring the type from the
            ' current Value, this leaves VarWChar in place until Value is assigned again. A
            ' parameter already holding 7 keeps reporting VarWChar.
            _type = OleDbType.VarWChar
            _typeSet = False
        End Sub

        Public Overrides Property Direction As ParameterDirection
            Get
                Return _direction
            End Get
            Set(v As ParameterDirection)
                _direction = v
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean
            Get
                Return _nullable
            End Get
            Set(v As Boolean)
                _nullable = v
            End Set
        End Property

        Public Overrides Property Size As Integer
            Get
                Return _size
            End Get
            Set(v As Integer)
                _size = v
            End Set
        End Property

        Public Overrides Property Precision As Byte
            Get
                Return _precision
            End Get
            Set(v As Byte)
                _precision = v
            End Set
        End Property

        Public Overrides Property Scale As Byte
            Get
                Return _scale
            End Get
            Set(v As Byte)
                _scale = v
            End Set
        End Property

        Public Overrides Property SourceColumn As String
            Get
                Return _sourceColumn
            End Get
            Set(v As String)
                _sourceColumn = If(v, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean
            Get
                Return _nullMapping
            End Get
            Set(v As Boolean)
                _nullMapping = v
            End Set
        End Property

        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(v As DataRowVersion)
                _sourceVersion = v
            End Set
        End Property

        <TypeConverter(GetType(StringConverter))>
        Public Overrides Property Value As Object
            Get
                Return _value
            End Get
            Set(v As Object)
                _value = v
                If Not _typeSet AndAlso v IsNot Nothing AndAlso Not TypeOf v Is DBNull Then
                    Select Case Type.GetTypeCode(v.GetType())
                        Case TypeCode.Boolean : _type = OleDbType.Boolean
                        Case TypeCode.Int16 : _type = OleDbType.SmallInt
                        Case TypeCode.Int32 : _type = OleDbType.Integer
                        Case TypeCode.Int64 : _type = OleDbType.BigInt
                        Case TypeCode.Byte : _type = OleDbType.UnsignedTinyInt
                        Case TypeCode.Single : _type = OleDbType.Single
                        Case TypeCode.Double : _type = OleDbType.Double
                        Case TypeCode.Decimal : _type = OleDbType.Decimal
                        Case TypeCode.DateTime : _type = OleDbType.Date
                        ' A Guid or a Byte array has TypeCode Object, so here it is inferred as
                        ' VarWChar, whereas the real class infers Guid and VarBinary.
                        Case Else : _type = OleDbType.VarWChar
                    End Select
                End If
            End Set
        End Property

        ''' <summary>The value as SQLite stores it the way the tables are read: True as -1, dates as JetSql.DateText.</summary>
        Friend Function SqliteValue() As Object
            Dim v As Object = _value
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            Select Case _type
                Case OleDbType.Boolean
                    Return If(Convert.ToBoolean(v), -1, 0)
                Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp
                    If TypeOf v Is String AndAlso CStr(v).Trim() = "" Then Return DBNull.Value
                    Return JetSql.DateText(Convert.ToDateTime(v, Globalization.CultureInfo.CurrentCulture))
                Case OleDbType.Currency, OleDbType.Decimal, OleDbType.Numeric
                    If TypeOf v Is String Then Return Convert.ToDecimal(v, Globalization.CultureInfo.CurrentCulture)
            End Select
            If TypeOf v Is Boolean Then Return If(CBool(v), -1, 0)
            If TypeOf v Is DateTime Then Return JetSql.DateText(CDate(v))
            If TypeOf v Is Decimal Then Return Convert.ToDouble(v)
            Return v
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim p = CType(MemberwiseClone(), OleDbParameter)
            Return p
        End Function

        Public Overrides Function ToString() As String
            Return _name
        End Function

    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Default Public Shadows Property Item(index As Integer) As OleDbParameter
            Get
                Return _items(index)
            End Get
            Set(value As OleDbParameter)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(parameterName As String) As OleDbParameter
            Get
                Dim i = IndexOf(parameterName)
                If i < 0 Then Throw New IndexOutOfRangeException("An OleDbParameter with ParameterName '" & parameterName & "' is not contained by this OleDbParameterCollection.")
                Return _items(i)
            End Get
            Set(value As OleDbParameter)
                ' A missing name makes IndexOf return -1, so List throws
                ' ArgumentOutOfRangeException here and in RemoveAt and SetParameter by name. The
                ' getter above and the real class throw IndexOutOfRangeException instead.
                _items(IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overloads Function Add(value As OleDbParameter) As OleDbParameter
            ' Nothing is accepted here, while the real collection throws ArgumentNullException for
            ' it. A parameter that already belongs to another collection is not rejected either,
            ' unlike the real class.
            _items.Add(value)
            Return value
        End Function

        Public Overloads Overrides Function Add(value As Object) As Integer
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overloads Function Add(parameterName As String, oleDbType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType))
        End Function

        Public Overloads Function Add(parameterName As String, oleDbType As OleDbType, size As Integer) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType, size))
        End Function

        Public Overloads Function Add(parameterName As String, oleDbType As OleDbType, size As Integer, sourceColumn As String) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType, size, sourceColumn))
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return Item(parameterName)
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

    End Class

End Namespace
