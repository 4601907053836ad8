' Stand-in for ComponentOne's C1Input (C1.Win.C1Input): a TextBox whose Value is its text read as
' DataType, shown in the number format FormatType names.
Imports System.Globalization

Namespace C1.Win.C1Input

    Public Enum FormatTypeEnum
        GeneralNumber = 5
        StandardNumber = 6
    End Enum

    <Flags()> Public Enum FormatInfoInheritFlags
        None = 0
        CustomFormat = 4
        NullText = 8
        EmptyAsNull = 16
        TrimStart = 64
        TrimEnd = 128
    End Enum

    <Flags()> Public Enum NumericInputKeyFlags
        None = 0
        F9 = 8
        Minus = 32
        Plus = 64
        X = 128
    End Enum

    <Flags()> Public Enum PostValidationInheritFlags
        None = 0
        CaseSensitive = 1
    End Enum

    Public Class FormatInfo
        Public Property FormatType As FormatTypeEnum
        Public Property Inherit As FormatInfoInheritFlags
    End Class

    Public Class ErrorInfo
        Public Property ShowErrorMessage As Boolean = True
    End Class

    Public Class PostValidation
        Public Property Inherit As PostValidationInheritFlags
    End Class

    Public Class C1TextBox
        Inherits TextBox
        Implements ISupportInitialize

        Private mValue As Object = DBNull.Value
        Private mSetting As Boolean
        Private mMaxLength As Integer = 32767
        Private mInitializing As Boolean

        Public Property DataType As Type = GetType(String)
        Public Property FormatType As FormatTypeEnum = FormatTypeEnum.GeneralNumber
        Public Property EmptyAsNull As Boolean
        ''' <summary>
        ''' Stored only; no key is handled in this stub, whereas C1TextBox reacts to the flagged
        ''' keys.
        ''' </summary>
        Public Property NumericInputKeys As NumericInputKeyFlags
        Public Property UseColumnStyles As Boolean = True
        ''' <summary>
        ''' DisplayFormat and EditFormat are stored but unused, and display follows FormatType
        ''' alone; C1TextBox switches between the two formats as focus comes and goes.
        ''' </summary>
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public ReadOnly Property DisplayFormat As New FormatInfo
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public ReadOnly Property EditFormat As New FormatInfo
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public ReadOnly Property ErrorInfo As New ErrorInfo
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public ReadOnly Property PostValidation As New PostValidation

        ''' <summary>A text length limit holds for text data only; numbers take as many digits as they need.</summary>
        Public Overrides Property MaxLength As Integer
            Get
                Return mMaxLength
            End Get
            Set(ByVal value As Integer)
                mMaxLength = value
                If Not mInitializing AndAlso DataType Is GetType(String) Then MyBase.MaxLength = value
            End Set
        End Property

        ''' <summary>The text read as DataType in the current culture; empty text is DBNull when EmptyAsNull.</summary>
        Public Property Value As Object
            Get
                Return mValue
            End Get
            Set(ByVal v As Object)
                mValue = Parse(v)
                mSetting = True
                Text = Anzeige(mValue)
                mSetting = False
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not mSetting Then
                Try
                    mValue = Parse(Text)
                Catch ex As FormatException
                    ' Bad text silently becomes DBNull; C1TextBox validates the input and, with
                    ' ErrorInfo.ShowErrorMessage, shows an error message.
                    mValue = DBNull.Value
                End Try
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            ' Leaving shows a typed number in the display format again.
            If Not IsDBNull(mValue) Then Value = mValue
            MyBase.OnLeave(e)
        End Sub

        Private Function Parse(ByVal v As Object) As Object
            If v Is Nothing OrElse IsDBNull(v) OrElse Trim(CStr(v)) = "" Then
                If DataType Is GetType(String) Then Return ""
                If EmptyAsNull Then Return DBNull.Value
                Return Convert.ChangeType(0, DataType)
            End If
            If TypeOf v Is String AndAlso DataType IsNot GetType(String) Then
                Return Convert.ChangeType(Double.Parse(CStr(v), NumberStyles.Number, CultureInfo.CurrentCulture), DataType)
            End If
            Return Convert.ChangeType(v, DataType, CultureInfo.CurrentCulture)
        End Function

        Private Function Anzeige(ByVal v As Object) As String
            If IsDBNull(v) Then Return ""
            If FormatType = FormatTypeEnum.StandardNumber AndAlso IsNumeric(v) Then Return CDbl(v).ToString("N2", CultureInfo.CurrentCulture)
            Return Convert.ToString(v, CultureInfo.CurrentCulture)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInitializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' DataType is known only now, so the limit is applied (to text data) here.
            mInitializing = False
            MaxLength = mMaxLength
        End Sub
    End Class

End Namespace
