' Declares the form's entry point, its constructor and disposal, and the fields that hold its
' controls and text-formatting state. Main runs a new instance on a single-threaded apartment
' thread, and the constructor builds the controls through InitializeComponent before anything else
' touches them. Dispose releases the components container only on explicit disposal, then hands
' off to the base form. The WithEvents fields let handlers bind through Handles clauses, and the
' formatting fields start at Regular style and size 10.
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Windows Forms controls, the clipboard and common dialogs such as SaveFileDialog need a
    ''' single-threaded apartment on the UI thread.
    ''' </summary>
    <STAThread()> _
    Shared Sub Main()
        ' Run blocks and pumps messages until this form closes, so the process ends when Main
        ' returns.
        System.Windows.Forms.Application.Run(New Form1)
    End Sub

    Public Sub New()
        ' A call to the base constructor must be the first statement in the constructor, which
        ' puts it ahead of InitializeComponent.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True; during finalization they
        ' may already be gone, so only the base call runs.
        If disposing Then
            ' The designer can leave components as Nothing when no component was registered with
            ' it, hence the check.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths so the form's own resources and child controls are
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' With WithEvents, handlers attached through Handles clauses follow the field, so assigning a
    ''' new button here rewires those handlers to it.
    ''' </summary>
    Friend WithEvents backspace As System.Windows.Forms.Button
    Friend WithEvents shift As System.Windows.Forms.Button
    Friend WithEvents bs As System.Windows.Forms.Button
    Friend WithEvents period As System.Windows.Forms.Button
    Friend WithEvents comma As System.Windows.Forms.Button
    Friend WithEvents m As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents n As System.Windows.Forms.Button
    Friend WithEvents b As System.Windows.Forms.Button
    Friend WithEvents v As System.Windows.Forms.Button
    Friend WithEvents c As System.Windows.Forms.Button
    Friend WithEvents x As System.Windows.Forms.Button
    Friend WithEvents z As System.Windows.Forms.Button
    Friend WithEvents quot As System.Windows.Forms.Button
    Friend WithEvents sc As System.Windows.Forms.Button
    Friend WithEvents l As System.Windows.Forms.Button
    Friend WithEvents k As System.Windows.Forms.Button
    Friend WithEvents j As System.Windows.Forms.Button
    Friend WithEvents h As System.Windows.Forms.Button
    Friend WithEvents g As System.Windows.Forms.Button
    Friend WithEvents f As System.Windows.Forms.Button
    Friend WithEvents d As System.Windows.Forms.Button
    Friend WithEvents s As System.Windows.Forms.Button
    Friend WithEvents a As System.Windows.Forms.Button
    Friend WithEvents rb As System.Windows.Forms.Button
    Friend WithEvents lb As System.Windows.Forms.Button
    Friend WithEvents p As System.Windows.Forms.Button
    Friend WithEvents o As System.Windows.Forms.Button
    Friend WithEvents i As System.Windows.Forms.Button
    Friend WithEvents u As System.Windows.Forms.Button
    ''' <summary>
    ''' Formatting state starts at Regular style and size 10, while fontname stays Nothing until it
    ''' is assigned.
    ''' </summary>
    Private fontstyle As FontStyle = System.Drawing.FontStyle.Regular
    ''' <summary>
    ''' Starts as False until it is assigned.
    ''' </summary>
    Private sState As Boolean
    Private fontsize As Double = 10
    Private fontname As String
    ''' <summary>
    ''' Starts at zero until it is assigned.
    ''' </summary>
    Private ProcID As Int32
    Friend WithEvents y As System.Windows.Forms.Button
    Friend WithEvents t As System.Windows.Forms.Button
    Friend WithEvents r As System.Windows.Forms.Button
    Friend WithEvents ekey As System.Windows.Forms.Button
    Friend WithEvents w As System.Windows.Forms.Button
    Friend WithEvents q As System.Windows.Forms.Button
    Friend WithEvents space As System.Windows.Forms.Button
    Friend WithEvents rtxtDest As System.Windows.Forms.RichTextBox
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents pipe As System.Windows.Forms.Button
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

End Class
