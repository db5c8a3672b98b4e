' Stand-in for C1.Win.C1Input.C1TextBox, a third-party component that no registry serves:
' a numeric TextBox whose Value holds a value of its DataType, shown in its display format
' and edited in its edit format. Only the members the program calls.
Imports System.ComponentModel
Imports System.Globalization

Namespace C1.Win.C1Input

    Public Enum FormatTypeEnum
        GeneralNumber = 3
        StandardNumber = 6
    End Enum

    <Flags()> Public Enum FormatInfoInheritFlags
        None = 0
    End Enum

    <Flags()> Public Enum NumericInputKeyFlags
        None = 0
    End Enum

    Public Class FormatInfo
        Public Property FormatType As FormatTypeEnum = FormatTypeEnum.GeneralNumber
        Public Property Inherit As FormatInfoInheritFlags
    End Class

    Public Class ErrorInfo
        ''' <summary>
        ''' This stub never reads this flag and shows no message for text that is not a number,
        ''' whereas C1TextBox shows one when the flag is True.
        ''' </summary>
        Public Property ShowErrorMessage As Boolean = True
    End Class

    Public Class C1TextBox
        Inherits TextBox
        Implements ISupportInitialize

        Private _value As Object = DBNull.Value
        Private showing As Boolean

        Public Property DataType As Type = GetType(String)
        Public Property FormatType As FormatTypeEnum
        Public Property EmptyAsNull As Boolean
        Public Property NumericInputKeys As NumericInputKeyFlags
        Public Property UseColumnStyles As Boolean
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public ReadOnly Property ErrorInfo As New ErrorInfo
        ' Kept, not applied: amounts longer than the designer's MaxLength must stay typeable.
        Public Shadows Property MaxLength As Integer

        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(ByVal v As Object)
                _value = ToDataType(v)
                ShowValue(Focused)
            End Set
        End Property

        Private Function ToDataType(ByVal v As Object) As Object
            If v Is Nothing OrElse v Is DBNull.Value OrElse (TypeOf v Is String AndAlso CStr(v).Trim() = "") Then
                Return If(EmptyAsNull, DBNull.Value, Nothing)
            End If
            If TypeOf v Is String AndAlso DataType IsNot GetType(String) Then
                Return Convert.ChangeType(Double.Parse(CStr(v), NumberStyles.Any, CultureInfo.CurrentCulture), DataType)
            End If
            Return Convert.ChangeType(v, DataType, CultureInfo.CurrentCulture)
        End Function

        Private Sub ShowValue(ByVal editing As Boolean)
            Dim format As FormatTypeEnum = If(editing, EditFormat, DisplayFormat).FormatType
            showing = True
            ' Only Double values get the StandardNumber format here, so other numeric DataTypes
            ' such as Decimal show unformatted, while C1TextBox formats them as well.
            If TypeOf _value Is Double AndAlso format = FormatTypeEnum.StandardNumber Then
                Text = CDbl(_value).ToString("N2", CultureInfo.CurrentCulture)
            ElseIf _value Is Nothing OrElse _value Is DBNull.Value Then
                Text = ""
            Else
                Text = Convert.ToString(_value, CultureInfo.CurrentCulture)
            End If
            showing = False
        End Sub

        ' Text typed by the user becomes the Value; text that is no number leaves it as it was.
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not showing Then
                Try
                    _value = ToDataType(Text)
                Catch ex As FormatException
                End Try
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            ShowValue(True)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            ShowValue(False)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
