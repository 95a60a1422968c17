' Declares fields for the 应用 Windows Form as one part of a partial, designer-generated class.
' These are WithEvents references to its picture boxes, Infragistics tile, group box, grid and
' flow-layout controls, a tooltip manager and an embedded browser control, plus a
' connection-settings object and an authority string. WithEvents lets any part of the partial
' class bind handlers to these controls with Handles clauses. All the fields start as Nothing
' until they are assigned.
Imports System.Data.SqlClient
Imports System.Data.Common
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 应用
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The subject picture boxes form two sets, suffixed zkcs and zksj. Each is a separate field,
    ''' so a handler can target one box.
    ''' </summary>
    Friend WithEvents PictureBox政治资知点zkcs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox英语资知点zkcs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点zkcs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox语文资知点zkcs As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainer20 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel39 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile44 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGroupBox中考试卷 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraTilePanel40 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile45 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid4 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents PictureBox地理资知点zksj As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox生物资知点zksj As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox历史资知点zksj As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox化学资知点zksj As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox物理资知点zksj As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox政治资知点zksj As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox英语资知点zksj As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点zksj As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox语文资知点zksj As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Five flow layout managers, one per named 中考 or 高考 area, each arranging the child controls of
    ''' the container it manages.
    ''' </summary>
    Friend WithEvents UltraFlowLayoutManager中考复习 As Infragistics.Win.Misc.UltraFlowLayoutManager
    Friend WithEvents UltraFlowLayoutManager中考测试 As Infragistics.Win.Misc.UltraFlowLayoutManager
    Friend WithEvents UltraFlowLayoutManager中考试卷 As Infragistics.Win.Misc.UltraFlowLayoutManager
    Friend WithEvents UltraFlowLayoutManager高考试卷 As Infragistics.Win.Misc.UltraFlowLayoutManager
    Friend WithEvents UltraFlowLayoutManager高考测试 As Infragistics.Win.Misc.UltraFlowLayoutManager
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    ''' <summary>
    ''' Hosts an ActiveX browser through the AxSHDocVw interop wrapper.
    ''' </summary>
    Friend WithEvents AxWebBrowser最新信息 As AxSHDocVw.AxWebBrowser

    ''' <summary>
    ''' Public, so code outside the form can assign it. Members that read it need it set first.
    ''' </summary>
    Public ConnstrUserStr As ExamSystem.Variables.ExamSystemConnUser
    ''' <summary>
    ''' Dim at class level is Private, so only parts of 应用 can read it.
    ''' </summary>
    Dim authority As String

End Class
