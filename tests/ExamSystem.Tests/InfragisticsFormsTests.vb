Imports System.Data.Services.Client
Imports System.Windows.Forms
Imports ExamSystem.Dataset.LoginService
Imports ExamSystem.statistics
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid

' 005's forms on the Infragistics stand-in (stubs/Infragistics), filled from the server stand-in.
Public Class InfragisticsFormsTests
    Implements IClassFixture(Of ExamServerFixture)

    Private ReadOnly uri As Uri

    Public Sub New(ByVal fixture As ExamServerFixture)
        uri = fixture.ServiceUri
        Dim ctx As New ServiceExamSystemEntities(uri)
        If (From o In ctx.充值金额 Select o).ToList().Count = 0 Then
            Dim amounts As New DataServiceCollection(Of 充值金额)(From o In ctx.充值金额 Select o)
            amounts.Add(New 充值金额 With {.OneselfID = "A1", .金额 = 100, .倍数 = 2, .开始日期 = #1/1/2026#, .终止日期 = #2/1/2026#, .备注 = "一百"})
            amounts.Add(New 充值金额 With {.OneselfID = "A2", .金额 = 50, .倍数 = 3, .开始日期 = #3/1/2026#, .终止日期 = #4/1/2026#, .备注 = "五十"})
            ctx.SaveChanges()
        End If
    End Sub

    Private Shared Function Part(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub RechargeAmountFormShowsTheServerRowsInItsGrid()
        Using form As New 充值金额管理
            form.ConnstrUserStr.LoginsvcUri = uri.ToString()
            form.Show()
            Application.DoEvents()
            Dim grid = Part(Of UltraGrid)(form, "UltraGrid充值金额")
            Dim amount = Part(Of UltraCurrencyEditor)(form, "UltraCurrencyEditor金额")
            Assert.Equal(2, grid.RowCount)
            Assert.Equal("A2", grid.Rows(1).Cells("OneselfID").Value)
            Assert.True(grid.DisplayLayout.Bands(0).Columns("OneselfID").Hidden)
            Assert.Equal(100D, amount.Value)
            ' the active row moves the BindingSource the editors are bound to
            grid.CurrentCell = grid.Item("金额", 1)
            Assert.Equal(1, grid.ActiveRow.Index)
            Assert.Equal(50D, amount.Value)
            Assert.Equal("五十", Part(Of Control)(form, "UltraFormattedTextEditor备注").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChosenAmountFillsTheCardFormFields()
        Using form As New 充值卡密管理
            form.ConnstrUserStr.LoginsvcUri = uri.ToString()
            form.ConnstrUserStr.OneselfID = "U1"
            form.Show()
            Application.DoEvents()
            Dim amounts = Part(Of UltraCombo)(form, "UltraCombo金额")
            Assert.Null(amounts.Value)
            amounts.Value = "A2"
            Assert.Equal(50D, CDec(amounts.Text))
            Assert.Equal("3", Part(Of Control)(form, "UltraTextEditor倍数").Text)
            Assert.Equal("五十", Part(Of Control)(form, "UltraFormattedTextEditor备注").Text)
        End Using
    End Sub
End Class
