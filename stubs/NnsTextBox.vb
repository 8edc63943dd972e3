' Stand-in for the maker's NnsTextBox control library, which no registry serves:
' a TextBox holding the settings the form's designer code gives it, and keeping the three
' that the form's reachable boxes ask for: NnsMaxByte, NnsSelAll and NnsNextFocus.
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

        Private Shared ReadOnly ShiftJis As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)
        Private previousText As String = ""

        ' Keeps the text within NnsMaxByte Shift_JIS bytes: of what was just typed or pasted,
        ' only the part that fits stays, and the text around it is kept.
        Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
            Dim newText As String = Me.Text
            If Me.NnsMaxByte > 0 AndAlso ShiftJis.GetByteCount(newText) > Me.NnsMaxByte Then
                Dim head As Integer = 0
                Do While head < previousText.Length AndAlso head < newText.Length AndAlso previousText(head) = newText(head)
                    head += 1
                Loop
                Dim tail As Integer = 0
                Do While tail < previousText.Length - head AndAlso tail < newText.Length - head AndAlso
                        previousText(previousText.Length - 1 - tail) = newText(newText.Length - 1 - tail)
                    tail += 1
                Loop
                Dim before As String = newText.Substring(0, head)
                Dim after As String = newText.Substring(newText.Length - tail)
                Dim inserted As String = newText.Substring(head, newText.Length - head - tail)
                Do While inserted.Length > 0 AndAlso ShiftJis.GetByteCount(before & inserted & after) > Me.NnsMaxByte
                    inserted = inserted.Substring(0, inserted.Length - 1)
                Loop
                Me.Text = before & inserted & after
                Me.SelectionStart = head + inserted.Length
                Return
            End If
            previousText = newText
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)
            MyBase.OnEnter(e)
            If Me.NnsSelAll Then Me.SelectAll()
        End Sub

        Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
            If keyData = System.Windows.Forms.Keys.Enter AndAlso Me.NnsNextFocus Then
                Return Me.Parent.SelectNextControl(Me, True, True, True, True)
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function
    End Class
End Namespace
