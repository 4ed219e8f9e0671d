Partial Public Class frmHensyu
    Inherits System.Windows.Forms.Form

#Region "windows フォーム デザイナーで生成されたコード "
    Public Sub New()
        MyBase.New()

        'windows フォーム デザイナをサポートするために必要です。
        InitializeComponent()

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, not from the finalizer, and
            ' only if any were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is disposed even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'windows フォーム デザイナで必要です。

    'メモ: 以下のプロシージャは、windows フォーム デザイナで必要です。
    'windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

#End Region

    '同伴者マスター
    Dim dohanNo(100) As Integer '2003.04.18

    'クラブマスター
    Dim Docl(80) As Integer
    Dim club_mei(100) As String

    'ハーフ
    Dim half_mei(10) As String

    'Tee
    Dim tee_mei(10) As String

    'Green
    Dim green_mei(10) As String

End Class
