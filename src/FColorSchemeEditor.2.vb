Option Strict Off
Option Explicit On

Imports Microsoft.Win32
Imports System.Windows.Forms
Imports DevExpress.XtraVerticalGrid

Partial Public Class FColorSchemeEditor
	Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region


End Class
