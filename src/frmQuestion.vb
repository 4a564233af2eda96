Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports TXTextControl
Imports O2S.Components.PDFView4NET
Imports O2S.Components.PDFRender4NET.IO
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.Management
Imports JalleLix.Net.modMain

Partial Public Class frmQuestion
    Inherits System.Windows.Forms.Form

    'Indicates whether or not the form has been loaded.
    'Indicates whether or not the form has been closed.
    'Indicates whether or not the elapsed/remaining time should be reset.
    'The score and total score for the examinee.
    'Stores 1 if the Client Sit button was last clicked, 2 if Mark Key, 3 if Solution, 4 if Your Answer, and
    'the scroll bar is reset if the last button was not clicked.
    ''' <summary>
    ''' These values belong to one form instance and start over each time a new frmQuestion is
    ''' created. Only bResetTime starts True.
    ''' </summary>
    Dim bFormLoaded As Boolean = False,
        bFormClosing As Boolean = False,
        bResetTime As Boolean = True,
        intScore As Integer = 0,
        intTotalScore As Integer = 0,
        intLastButtonClicked As Integer = 0,
        bReLoadControls As Boolean = False

    Dim ZoomFactor As Integer = 100

    ''' <summary>
    ''' The WithEvents controls above stay Nothing until InitializeComponent creates them, so no
    ''' code in the constructor may touch them before this call.
    ''' </summary>
    Public Sub New()
        'Declare form controls via events
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer adds no container-owned parts such as the
        ' tooltip, so it must be checked before disposing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so the form's window handle and
        ' child controls are still released when called from a finalizer.
        MyBase.Dispose(disposing)
    End Sub

End Class
