' Declares the fields of the 权限管理 Windows Form: each control placed on it, and a few private
' fields for data access and state that its methods share. The controls form a search area
' (keyword editor, condition combo, query button and user grid), a detail area of labelled text
' and date editors, and tabbed pages of check editors and option sets grouped under group boxes.
' Data comes through a typed dataset, a WCF Data Services context and two change-tracking
' DataServiceCollection fields. None of these fields has an initializer, so every reference field
' starts as Nothing and the Boolean starts as False until code assigns them.
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTree
Imports System.Drawing.Drawing2D
Imports Infragistics.Shared
Imports Infragistics.Win.UltraWinEditors
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports ExamSystem.DataUpdate
Imports ExamSystem.Function
Imports ExamSystem.Dataset
Imports ExamSystem.Dataset.LoginService
Imports ExamSystem.Encryption
Imports System.Data.SqlServerCe
Imports System.Data.Services.Client
Imports Excel = Microsoft.Office.Interop.Word

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 权限管理
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed as IContainer, so any component that registers with a container can be added to it. It
    ''' stays Nothing until it is created.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents on each control field means any method with a matching Handles clause is
    ''' attached to whatever control the field holds at that moment. Assigning a different control
    ''' moves those handlers to it, and setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' Tile panels lay out UltraTile children as tiles. The two UltraTile fields declared next are
    ''' the only tile fields on the form.
    ''' </summary>
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    ''' <summary>
    ''' The SplitContainer fields each provide two panels with a movable splitter. Five are
    ''' declared, so the layout is split at several levels rather than by a single divider.
    ''' </summary>
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' The query button, keyword editor and condition combo are separate fields with no link to
    ''' each other or to the grid in their declarations. Any search therefore has to read the
    ''' keyword text and the selected condition itself and then load the grid.
    ''' </summary>
    Friend WithEvents UltraButton查询 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTextEditor关键字 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' A combo editor can accept typed text unless its drop-down style prevents it. Code reading
    ''' the condition should not assume the text always matches one of its list items.
    ''' </summary>
    Friend WithEvents UltraComboEditor条件 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    ''' <summary>
    ''' UltraGrid用户信息 and UltraGrid购买模块 are separate grids, and each one shows only the DataSource
    ''' it is given. Keeping the second grid in step with the row chosen in the first depends on the
    ''' code that sets their sources.
    ''' </summary>
    Friend WithEvents UltraGrid用户信息 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraGroupBox3 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' Each UltraTabControl has one UltraTabSharedControlsPage, whose controls appear on every tab.
    ''' It also has one UltraTabPageControl per tab, whose controls appear only while that tab is
    ''' selected.
    ''' </summary>
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraGroupBox6 As Infragistics.Win.Misc.UltraGroupBox
    ''' <summary>
    ''' This grid sits on the first tab page with a group box and a label, apart from the user grid
    ''' in the search area.
    ''' </summary>
    Friend WithEvents UltraGrid购买模块 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    ''' <summary>
    ''' UltraGroupBox1 mixes single check editors with an option set. A check editor keeps its own
    ''' checked state, while an option set allows only one of its items to be selected at a time.
    ''' </summary>
    Friend WithEvents UltraCheckEditor购买模块管理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraOptionSet管理员管理 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraCheckEditor试题管理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor类别管理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor超级管理员 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' A second tab control with its own shared page and three page controls. Its pages are
    ''' independent of the first tab control, so selecting a tab in one does not change the other.
    ''' </summary>
    Friend WithEvents UltraTabControl2 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' The save button is a separate field from the query and exit buttons. Whatever it writes
    ''' depends on the state of the editors and check editors at the moment it is clicked.
    ''' </summary>
    Friend WithEvents UltraButton保存 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGroupBox4 As Infragistics.Win.Misc.UltraGroupBox
    ''' <summary>
    ''' Each check editor from here on is an independent on/off flag, and no collection groups them.
    ''' Reading or setting the whole set means touching every field by name, and a new one needs its
    ''' own field here plus the same handling wherever the existing ones are read or written.
    ''' </summary>
    Friend WithEvents UltraCheckEditor五年级英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor三年级英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor四年级英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor三年级语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor四年级物理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor二年级英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor四年级数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor二年级数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor四年级语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor二年级语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor三年级数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor一年级英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor一年级数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor一年级语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor六年级物理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor六年级数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor六年级语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor六年级英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor五年级物理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor五年级数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor五年级语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor五年级历史 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor六年级历史 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    ''' <summary>
    ''' The group boxes act as visual containers for the check editors that follow. Disabling or
    ''' hiding a group box affects every control placed inside it, which can be used to switch a
    ''' whole block of flags at once.
    ''' </summary>
    Friend WithEvents UltraGroupBox5 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraCheckEditor七年级地理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor七年级历史 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor七年级政治 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor七年级生物 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor七年级英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor七年级物理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor七年级数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor七年级语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor七年级化学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor八年级地理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor八年级历史 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor八年级政治 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor八年级生物 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor八年级英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor八年级物理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor八年级数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor八年级语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor八年级化学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor九年级地理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor九年级历史 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor九年级政治 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor九年级生物 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor九年级英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor九年级物理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor九年级数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor九年级语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor九年级化学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考复习地理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考复习历史 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考复习政治 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考复习生物 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考复习英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考复习物理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考复习数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考复习语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考复习化学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraGroupBox7 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraCheckEditor高考地理复习 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考历史复习 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考政治复习 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考生物复习 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考英语复习 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考物理复习 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考数学复习 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考语文复习 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考化学复习 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高三地理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高三历史 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高三政治 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高三生物 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高三英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高三物理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高三数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高三语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高三化学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高二地理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高二历史 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高二政治 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高二生物 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高二英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高二物理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高二数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高二语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高二化学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高一地理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高一历史 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高一政治 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高一生物 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高一英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高一物理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高一数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高一语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高一化学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    ''' <summary>
    ''' Text editors hold their contents as strings. Values that look numeric, such as
    ''' UltraTextEditor用户积份, must be parsed before any arithmetic, and blank input has to be handled
    ''' before parsing.
    ''' </summary>
    Friend WithEvents UltraTextEditor缴费方式 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor缴费代码 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditorEmail As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditorQQ As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor手机 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor电话 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor机器码 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor用户名 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor身份证号 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor性别 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor姓名 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor校名 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' The labels are paired with the editors of the same suffix by name only. Nothing in these
    ''' declarations links a label to its editor, so renaming one does not rename the other.
    ''' </summary>
    Friend WithEvents UltraLabel注册日期 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel缴费方式 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel缴费代码 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabelEmail As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabelQQ As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel手机 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel电话 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel机器码 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel用户名 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel身份证号 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel性别 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel姓名 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel校名 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor推广代码 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' The date editor's Value is an Object rather than a DateTime. It can be Nothing when the
    ''' editor is empty, so code should check it before converting.
    ''' </summary>
    Friend WithEvents UltraDateTimeEditor注册日期 As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraTextEditor用户积份 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor用户性质 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor班级 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' These check editors are separate flags from the subject check editors above. Some names end
    ''' in 数据理更新 and others in 数据更新, so search for both spellings when locating every one of them.
    ''' </summary>
    Friend WithEvents UltraCheckEditor六年级数据理更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor四年级数据理更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor五年级数据理更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor三年级数据理更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor二年级数据理更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor一年级数据理更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor九年级数据更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor八年级数据更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor七年级数据更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考复习数据更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考复习数据更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高三数据更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高二数据更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高一数据更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    ''' <summary>
    ''' Three option sets in addition to UltraOptionSet管理员管理. Each one yields a single selected
    ''' item, so code that stores them reads one value per set rather than one flag per choice.
    ''' </summary>
    Friend WithEvents UltraOptionSet自动更新 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraOptionSet知识点管理 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' The named group boxes split the check editors into sections, and each section has its own
    ''' set of per-subject check editors. A check editor's state is independent of the others in its
    ''' box.
    ''' </summary>
    Friend WithEvents UltraGroupBox高考复习 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox高考测试 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraCheckEditor高考语文测试 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考化学测试 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考数学测试 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考物理测试 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考英语测试 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考地理测试 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考生物测试 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考历史测试 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考政治测试 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraGroupBox高考试卷 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraCheckEditor高考语文试卷 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考化学试卷 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考数学试卷 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考物理试卷 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考英语试卷 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考地理试卷 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考生物试卷 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考历史试卷 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考政治试卷 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    ''' <summary>
    ''' Four more standalone flags, declared apart from the per-grade update flags. They follow the
    ''' same on/off pattern, so they need the same read and write handling as the others.
    ''' </summary>
    Friend WithEvents UltraCheckEditor高考试卷数据更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor高考测试数据更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考试卷数据更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考测试数据更新 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraGroupBox中考复习 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox中考测试 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraCheckEditor中考测试语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考测试化学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考测试数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考测试物理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考测试英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考测试生物 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考测试政治 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考测试地理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考测试历史 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraGroupBox中考试卷 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraCheckEditor中考试卷语文 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考试卷化学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考试卷数学 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考试卷物理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考试卷英语 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考试卷生物 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考试卷政治 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考试卷地理 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraCheckEditor中考试卷历史 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    ''' <summary>
    ''' The unlock button is the last control field. Like the other buttons, it does nothing until a
    ''' handler is attached through Handles or AddHandler.
    ''' </summary>
    Friend WithEvents UltraButton解锁 As Infragistics.Win.Misc.UltraButton

    ''' <summary>
    ''' Public, unlike the other non-control fields, so code outside the form can assign it before
    ''' the form uses it. It is Nothing until then.
    ''' </summary>
    Public ConnstrUserStr As Variables.ExamSystemConnUser '用户数据数据库

    ''' <summary>
    ''' Dim at class level makes this field Private. The typed dataset starts as Nothing and must be
    ''' created before any of its tables can be read or filled.
    ''' </summary>
    Dim crakdata As ExamSystemInDeDataDataset

    ''' <summary>
    ''' Starts as Nothing, so calling an instance method on it before it is assigned throws a
    ''' NullReferenceException.
    ''' </summary>
    Private OneselfID As String

    ''' <summary>
    ''' A String like OneselfID, with the same Nothing starting value. Code that checks it must
    ''' allow for the case where it has not yet been set.
    ''' </summary>
    Private Authority As String

    ''' <summary>
    ''' Because it is a field and not a local variable, its value lasts across separate event calls.
    ''' That lets it guard a step that must run only once even if the triggering event fires again.
    ''' </summary>
    Private execution As Boolean '是否已执行过

    ''' <summary>
    ''' A WCF Data Services context, private through Dim. Entities it loads or tracks are sent to
    ''' the service only when its SaveChanges is called, and until then any changes stay pending in
    ''' the context.
    ''' </summary>
    Dim ServicContext As ServiceExamSystemEntities


    ''' <summary>
    ''' A DataServiceCollection created with a context reports added and removed items, and property
    ''' changes on its entities, to that context. The edits reach the service only through that
    ''' context's SaveChanges.
    ''' </summary>
    Private tracked用户表 As DataServiceCollection(Of 用户表)
    ''' <summary>
    ''' Kept as a second collection separate from tracked用户表. Changes to purchased modules are
    ''' tracked on their own entities, and they are saved only when the context this collection is
    ''' tied to saves.
    ''' </summary>
    Private tracked用户购买模块 As DataServiceCollection(Of 用户购买模块)

End Class
