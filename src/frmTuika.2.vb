' Partial form whose constructor builds the designer controls and whose Dispose releases the
' component container before the base form cleanup; it also holds four fixed-size string arrays.
Partial Public Class frmTuika
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so base disposal still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。

    Private club_mei(100) As String
    ''' <summary>
    ''' A VB bound is the last index, so these hold 11 elements (0 to 10), while club_mei holds 101.
    ''' </summary>
    Private half_mei(10) As String
    Private tee_mei(10) As String
    Private green_mei(10) As String

End Class
