' Windows Forms form class that holds references to its buttons, labels, list boxes, text box and
' panel, plus per-instance state for working with files. Field initializers run before the
' constructor body, so the active form, the folder path and a new frmMitsumori already exist when
' InitializeComponent builds the controls. Option Strict Off lets the active form be assigned to a
' frmMain field without an explicit cast.
Option Strict Off
Option Explicit On

Imports classRegist
Imports classCalculation.KeyKind
Imports classCalculation.YMD
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class frmFile
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents pnlFileOpen As System.Windows.Forms.Panel

    ''' <summary>
    ''' ActiveForm is read once, when this form is constructed. If no form is active the field is
    ''' Nothing. If the active form is not a frmMain, the implicit conversion throws
    ''' InvalidCastException and construction fails.
    ''' </summary>
    Private frmM As frmMain = System.Windows.Forms.Form.ActiveForm
    ''' <summary>
    ''' The trailing backslash lets a file name be appended directly. For example, an application
    ''' path of C:\App gives C:\App\MitsumoriDN\.
    ''' </summary>
    Dim mitsuFN As String = m_strAppPath & "\MitsumoriDN\"
    Dim FName As String = Nothing
    Dim FAdless As String = Nothing
    ''' <summary>
    ''' Starts at -1 rather than 0.
    ''' </summary>
    Dim fileNum As Integer = -1

    ''' <summary>
    ''' A fresh frmMitsumori is constructed with every frmFile, whether or not it is ever shown.
    ''' </summary>
    Dim frmMi As New frmMitsumori

    Dim iCl As Integer = 10
    Dim iRw As Integer = 100

    Dim iFCl As Integer = 5
    Dim iFRw As Integer = 1

    Dim cnS1 As String = Nothing
    Dim btnFlg As Boolean = False

    Dim sGANTNum As String = Nothing
    ''' <summary>
    ''' Starts at -1, the same value a ListBox reports for SelectedIndex when nothing is selected.
    ''' </summary>
    Dim iIdx As Integer = -1
    Dim d_Matu As Date

    Dim numDat As String = Nothing
    Dim pgGyoNUm As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose, so managed components are not touched
        ' during finalization. components can be Nothing when no container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run in both paths so the form's own handle and child controls are
        ' released.
        MyBase.Dispose(disposing)
    End Sub

End Class
