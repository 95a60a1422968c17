' Declares the 录入信息统计 form's shared fields (connection, service context, dataset, user ID), its
' constructor and component disposal.
Imports System.Data.Services.Client

''' <summary>
''' 录入信息统计窗体
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 录入信息统计
    Inherits System.Windows.Forms.Form

    '服务端数据库连接
    Public ConnstrUserStr As New Variables.ExamSystemConnUser
    Private ServicContext As Dataset.LoginService.ServiceExamSystemEntities
    Dim crakdata As New Dataset.ExamSystemInDeDataDataset
    '用户 OneselfID
    Private 用户OneselfID As String

    ''' <summary>
    ''' Calls InitializeComponent first so the designer-built controls exist before other code uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

End Class
