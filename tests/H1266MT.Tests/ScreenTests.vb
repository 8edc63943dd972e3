<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ScreenTests
    <Fact>
    Public Sub OpensWithPanelsAndItemRows02To05Only()
        Using form As New FrmH1266MT_変更()
            form.Show()
            Assert.True(form.Controls.Contains(form.CntHP))
            Assert.True(form.Controls.Contains(form.CntFP))
            For row = 1 To 80
                Dim names = {"lblM", "ChkT", "TxtC", "ChkM"}
                For Each name In names
                    ' Each row's four controls are looked up by name among the form's direct
                    ' children, and only rows 02 to 05 may be visible once the form is shown.
                    Dim control = form.Controls(name & row.ToString("00"))
                    Assert.Equal(row >= 2 AndAlso row <= 5, control.Visible)
                Next
            Next
        End Using
    End Sub
End Class
