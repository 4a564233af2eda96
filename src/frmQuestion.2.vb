Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports TXTextControl
Imports O2S.Components.PDFView4NET
Imports O2S.Components.PDFRender4NET.IO
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.Management
Imports JalleLix.Net.modLibrary

Partial Public Class frmQuestion
    Inherits System.Windows.Forms.Form

    'Declare form controls via events

End Class
