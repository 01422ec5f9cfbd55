#Region " Option Statements "

Option Explicit On
Option Strict On
Option Compare Binary

#End Region

#Region " Imports "

Imports BusinessLogicLayer
Imports System.Threading

#End Region

Partial Public NotInheritable Class frmEntertainmentMgr
    Inherits System.Windows.Forms.Form


End Class
