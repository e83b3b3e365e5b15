''' <summary>
''' Wraps the preview form so callers can show an ActiveReports document without touching the form
''' directly. The constructor creates the form. Assigning Document loads the value into the viewer
''' only when its runtime type name is "Document"; otherwise a message box reports the rejected
''' type. ShowPreView then opens the form modally, and Dispose, a plain method that must be called
''' explicitly, releases the form.
''' </summary>
Public Class PreviewWindow

    Private m_Document As Object
    Private m_frmPreview As Dia_印刷プレビュー

    Public WriteOnly Property Document() As Object
        Set(ByVal Value As Object)
            Try
                If TypeName(Value) = "Document" Then
                    m_frmPreview.arv_プレビュー.Document = CType(Value, DataDynamics.ActiveReports.Document.Document)
                Else
                    MessageBox.Show("有効なドキュメントが指定されていません" & ControlChars.CrLf & TypeName(Value), _
                                    "エラー - CRMソフトウェア", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error)
                End If
            Catch ex As Exception
                MessageBox.Show("有効なドキュメントが指定されていません：" & TypeName(Value) & ControlChars.CrLf & ex.Message, _
                                "エラー - CRMソフトウェア", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
            End Try
        End Set
    End Property

    Public Sub ShowPreView()
        m_frmPreview.ShowDialog()
    End Sub

    Public Sub New()
        m_frmPreview = New Dia_印刷プレビュー
    End Sub

    Public Sub Dispose()
        m_frmPreview.Dispose()
    End Sub

End Class
