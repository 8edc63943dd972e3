''' <summary>
''' Shows the FrmH1266MT_変更 form and drives its boxes with focus changes, pastes and Enter presses,
''' checking the Shift_JIS byte limits, select-all on entry, and Enter moving focus along the tab
''' order.
''' </summary>
Public Class InputTests
    Private Shared ReadOnly ShiftJis As Encoding = Encoding.GetEncoding(932)

    Private Shared Sub PressEnter(ByVal box As Control)
        ' 0x100 is WM_KEYDOWN; sending it through PreProcessMessage lets a single-line box pass
        ' Enter on to ProcessDialogKey, as a typed key would.
        Dim message As Message = Message.Create(box.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
        box.PreProcessMessage(message)
    End Sub

    <Fact>
    Public Sub NameStopsAt50ShiftJisBytesKeepingTheTextAround()
        Using form As New FrmH1266MT_変更()
            form.Show()
            form.txtName.Focus()
            ' The 24 あ take 48 bytes, so of the pasted "abcdef" only "ab" still fits in 50.
            form.txtName.Paste(New String("あ"c, 24) & "abcdef")
            Assert.Equal(New String("あ"c, 24) & "ab", form.txtName.Text)
            Assert.Equal(50, ShiftJis.GetByteCount(form.txtName.Text))

            form.txtSyubetu_Nm.Text = "abcdefgh"
            form.txtSyubetu_Nm.Select(2, 0)
            ' "abXYZcdefgh" would be 11 bytes, so the cap here is 10: Z is dropped while "cdefgh"
            ' after the caret stays.
            form.txtSyubetu_Nm.Paste("XYZ")
            Assert.Equal("abXYcdefgh", form.txtSyubetu_Nm.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ColumnBoxKeeps3BytesOfWhatReplacesItsText()
        Using form As New FrmH1266MT_変更()
            form.Show()
            form.TxtC02.Focus()
            form.TxtC02.Paste("1234")
            Assert.Equal("123", form.TxtC02.Text)
            form.TxtC03.Focus()
            ' Entering the box again makes NnsSelAll select "123", so the paste replaces it; "あい"
            ' is 4 bytes, so only "あ" (2 bytes) fits under the limit of 3.
            form.TxtC02.Focus()
            form.TxtC02.Paste("あい")
            Assert.Equal("あ", form.TxtC02.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EnterMovesToTheNextControlInTabOrder()
        Using form As New FrmH1266MT_変更()
            form.Show()
            form.txtName.Focus()
            PressEnter(form.txtName)
            Assert.Same(form.ChkSyobetu, form.ActiveControl)
            form.TxtC02.Focus()
            PressEnter(form.TxtC02)
            Assert.Same(form.ChkM02, form.ActiveControl)
        End Using
    End Sub
End Class
