Option Strict On
Option Explicit On

Imports DealDirectorDll
Imports System.Windows.Forms
Partial Public Class frmDeals
	Inherits System.Windows.Forms.Form

End Class
