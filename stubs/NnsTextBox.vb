' Stand-in for the maker's NnsTextBox control library, which no registry serves:
' a TextBox holding the settings the form's designer code gives it.
Namespace NnsTextBox
    Public Class NnsTextBox
        Inherits System.Windows.Forms.TextBox

        Public Enum CHAR_MODE
            Standard
            HANNKAKU
            半角数字のみ
            英数検査なし_記号OK_入力規制なし
        End Enum

        Public Enum USE_MODE
            Standard
            Int
            Numeric
            有り
            全角入力OK
        End Enum

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsMode As USE_MODE
        Public Property NnsDecimal As Short
        Public Property NnsMaxByte As Short
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsDefault As String
        Public Property NnsFormat As String
        Public Property NnsMsg As String
        Public Property NnsOnlyChar As String
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsNextFocus As Boolean
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean
    End Class
End Namespace
