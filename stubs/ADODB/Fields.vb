' Stand-in for the ADO COM library (ADODB): Fields and Field of a Recordset.
Namespace ADODB
    Public Class Fields
        Implements IEnumerable

        Private ReadOnly list As New List(Of Field)
        Private ReadOnly byName As New Dictionary(Of String, Field)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(rs As Recordset)
            For i As Integer = 0 To rs.Names.Count - 1
                Dim f As New Field(rs, i)
                list.Add(f)
                If Not byName.ContainsKey(f.Name) Then byName.Add(f.Name, f)
            Next
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As Field
            Get
                Dim f As Field = Nothing
                ' Index is always looked up as a name, so an ordinal such as 0 becomes "0" and
                ' throws unless a column has that name, unlike ADO, which also accepts ordinals.
                If Not byName.TryGetValue(CStr(Index), f) Then
                    Throw New ArgumentException("Item cannot be found in the collection corresponding to the requested name or ordinal: " & CStr(Index))
                End If
                Return f
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return list.GetEnumerator()
        End Function
    End Class

    ' rs!X and rs("X") give a Field, which the code stores in Strings, Longs and DataRow items:
    ' hence the narrowing conversions, IConvertible and ToString (a NULL reads as "" only as a String).
    Public Class Field
        Implements IConvertible

        Private ReadOnly rs As Recordset
        Private ReadOnly index As Integer

        Friend Sub New(rs As Recordset, index As Integer)
            Me.rs = rs
            Me.index = index
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return rs.Names(index)
            End Get
        End Property

        Friend ReadOnly Property ClrType As Type
            Get
                Return rs.Types(index)
            End Get
        End Property

        ' ADO's type of the column, for the types the program asks about (Text for any other).
        Public ReadOnly Property Type As DataTypeEnum
            Get
                Select Case System.Type.GetTypeCode(ClrType)
                    Case TypeCode.Boolean : Return DataTypeEnum.adBoolean
                    Case TypeCode.Decimal : Return DataTypeEnum.adCurrency
                    Case TypeCode.Int32 : Return DataTypeEnum.adInteger
                    ' A date or floating-point column also reports adVarWChar in this stub, where
                    ' ADO gives a type of its own, such as adDate or adDouble.
                    Case Else : Return DataTypeEnum.adVarWChar
                End Select
            End Get
        End Property

        Public Property Value As Object
            Get
                Return rs.GetValue(index)
            End Get
            Set(v As Object)
                rs.SetValue(index, v)
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return Convert.ToString(Value)
        End Function

        Public Shared Narrowing Operator CType(f As Field) As String
            Return f.ToString()
        End Operator
        Public Shared Narrowing Operator CType(f As Field) As Boolean
            Return CBool(f.Value)
        End Operator
        Public Shared Narrowing Operator CType(f As Field) As Integer
            Return CInt(f.Value)
        End Operator
        Public Shared Narrowing Operator CType(f As Field) As Long
            Return CLng(f.Value)
        End Operator
        Public Shared Narrowing Operator CType(f As Field) As Decimal
            Return CDec(f.Value)
        End Operator

        Private Function GetTypeCode() As TypeCode Implements IConvertible.GetTypeCode
            Return Convert.GetTypeCode(Value)
        End Function
        Private Function ToBoolean(p As IFormatProvider) As Boolean Implements IConvertible.ToBoolean
            Return Convert.ToBoolean(Value, p)
        End Function
        Private Function ToChar(p As IFormatProvider) As Char Implements IConvertible.ToChar
            Return Convert.ToChar(Value, p)
        End Function
        Private Function ToSByte(p As IFormatProvider) As SByte Implements IConvertible.ToSByte
            Return Convert.ToSByte(Value, p)
        End Function
        Private Function ToByte(p As IFormatProvider) As Byte Implements IConvertible.ToByte
            Return Convert.ToByte(Value, p)
        End Function
        Private Function ToInt16(p As IFormatProvider) As Short Implements IConvertible.ToInt16
            Return Convert.ToInt16(Value, p)
        End Function
        Private Function ToUInt16(p As IFormatProvider) As UShort Implements IConvertible.ToUInt16
            Return Convert.ToUInt16(Value, p)
        End Function
        Private Function ToInt32(p As IFormatProvider) As Integer Implements IConvertible.ToInt32
            Return Convert.ToInt32(Value, p)
        End Function
        Private Function ToUInt32(p As IFormatProvider) As UInteger Implements IConvertible.ToUInt32
            Return Convert.ToUInt32(Value, p)
        End Function
        Private Function ToInt64(p As IFormatProvider) As Long Implements IConvertible.ToInt64
            Return Convert.ToInt64(Value, p)
        End Function
        Private Function ToUInt64(p As IFormatProvider) As ULong Implements IConvertible.ToUInt64
            Return Convert.ToUInt64(Value, p)
        End Function
        Private Function ToSingle(p As IFormatProvider) As Single Implements IConvertible.ToSingle
            Return Convert.ToSingle(Value, p)
        End Function
        Private Function ToDouble(p As IFormatProvider) As Double Implements IConvertible.ToDouble
            Return Convert.ToDouble(Value, p)
        End Function
        Private Function ToDecimal(p As IFormatProvider) As Decimal Implements IConvertible.ToDecimal
            Return Convert.ToDecimal(Value, p)
        End Function
        Private Function ToDateTime(p As IFormatProvider) As Date Implements IConvertible.ToDateTime
            Return Convert.ToDateTime(Value, p)
        End Function
        Private Function ToString1(p As IFormatProvider) As String Implements IConvertible.ToString
            Return Convert.ToString(Value, p)
        End Function
        Private Function ToType(t As Type, p As IFormatProvider) As Object Implements IConvertible.ToType
            Return Convert.ChangeType(Value, t, p)
        End Function
    End Class
End Namespace
