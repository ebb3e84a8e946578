' Designer part of the main form: the constructor builds its controls, and Dispose frees the
' component container before the base form cleans up.
Imports System.Data.OleDb
Imports classRegist.classRegist
Imports classCalculation.classCalculation
Imports System.Drawing
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化処理を InitializeComponent() 呼び出しの後で追加してください。

    End Sub

    'Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skipped when called from a finalizer or when no components exist.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'メニュー
#End Region

End Class
