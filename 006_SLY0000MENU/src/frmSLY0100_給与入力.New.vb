' Gives the form a set of per-instance helper objects, a constructor that builds the designer
' controls, and disposal of those controls.
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.Editors.Fields
Imports SLY0000_MENU.clsCalsSLY

Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

#Region "'共通変数"
    ''' <summary>
    ''' These helpers are created with each form instance, before the constructor body calls
    ''' InitializeComponent.
    ''' </summary>
    Private m_clsICF As cls_PelnotraCommonFunction = New cls_PelnotraCommonFunction()
    Private m_clsINP As cls_InputMAN = New cls_InputMAN()
    Private m_cls控除 As cls_控除 = New cls_控除
    Private m_cls社員 As cls_従業員 = New cls_従業員()
    Private m_cls会社 As cls_SLY会社 = New cls_SLY会社()

#End Region

#Region "'初期処理"
    Private m_clsLog As cls_Log = New cls_Log()

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when the designer created none, and it is only released on a
            ' Dispose call, not from the finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is always disposed, even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
