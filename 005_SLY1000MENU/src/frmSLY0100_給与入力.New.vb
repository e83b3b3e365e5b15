' Declares part of a Windows form that creates its helper objects with each instance and releases
' its designer components when disposed.
Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

#Region "メンバー"
    ''' <summary>
    ''' These field initializers run once per form instance, before the constructor body.
    ''' </summary>
    Private m_clsICF As New cls_PelnotraCommonFunction
    Private m_clsINP As New cls_InputMAN
    Private m_cls控除 As New cls_控除
    Private m_cls社員 As New cls_従業員
    Private m_cls会社 As New cls_SLY会社

    Private m_clsLog As New cls_Log
#End Region

    ''' <summary>
    ''' InitializeComponent builds the designer controls, so it must run before any code touches
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when no container-managed component exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still disposed if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。

End Class
