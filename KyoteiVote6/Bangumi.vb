' Declares the designer half of a Windows Forms window. The constructor builds the controls, and
' Dispose releases the form's component container before handing off to the base Form. The
' WithEvents fields hold the form's date pickers, buttons, combo box, progress bar, list views,
' text boxes and many labels, so event handlers in the class can bind to them through Handles
' clauses.
Imports System.IO.Compression
Imports System.Drawing.Drawing2D
Imports ICSharpCode.SharpZipLib.Core
Imports ICSharpCode.SharpZipLib.Zip
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Bangumi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calling InitializeComponent here is what the Windows Forms designer pattern relies on to
    ''' create the controls and assign them to the fields declared below, so code that touches those
    ''' fields should run only after construction.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures MyBase.Dispose still runs even if disposing the container throws, so
        ' the base form's own resources are released in every case.
        Try
            ' Managed components are released only when disposing is True, meaning Dispose was
            ' called explicitly. The Nothing check covers a form whose designer never created a
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing through lets the base Form apply the same
            ' explicit-versus-finalizer distinction to its own cleanup.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves any Handles-bound
    ''' handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Lab2 As Label
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents txtResult As TextBox
    Friend WithEvents Label43 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents sTime As Label
    Friend WithEvents SbTitol As Label
    Friend WithEvents Kbas As Label
    Friend WithEvents Bcod As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents ListView6 As ListView
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents LabelName1 As Label
    Friend WithEvents Taitol As Label
    Friend WithEvents Label134 As Label
    Friend WithEvents Label133 As Label
    Friend WithEvents Label132 As Label
    Friend WithEvents Label131 As Label
    Friend WithEvents Label130 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents Label128 As Label
    Friend WithEvents ListView4 As ListView
    Friend WithEvents Label127 As Label
    Friend WithEvents Label126 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents Label124 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents Label122 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents ListView1 As ListView
    Friend WithEvents TextBox1 As TextBox
End Class
