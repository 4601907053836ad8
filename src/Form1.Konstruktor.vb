Imports System
Imports System.Windows.Forms
Imports C1.C1Excel
Imports C1.C1Pdf
Imports C1.Win.C1FlexGrid
Imports System.Drawing.Printing
Imports System.Drawing.Pen

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.

    Private fgZ As New C1.Win.C1FlexGrid.C1FlexGrid

    Dim abbruch As Boolean = False

    Public Sub New()
        '
        ' Der Aufruf von InitializeComponent() ist für den Windows Form-Designer erforderlich.
        '
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Dispose managed components only on an explicit Dispose call; components stays Nothing
        ' when the designer adds none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always call the base so the form's window handle and child controls are released.
        MyBase.Dispose(disposing)
    End Sub

End Class
