Option Strict Off
Option Explicit On
Imports C1.C1Excel.XLColor
Imports C1.Win.C1FlexGrid
Imports System.Drawing.Color
Imports System.Math
Imports C1.C1Pdf
Imports System.ComponentModel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Vom Windows Form Designer generierter Code "

#End Region

End Class
