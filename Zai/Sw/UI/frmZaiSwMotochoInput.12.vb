' Adds a private enumeration, MoveDenpyo, to the form class, with the members One, Page and Click
' holding the integer values 0, 1 and 2.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Zai.Fw.Library
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Bm.Data


Partial Public Class frmZaiSwMotochoInput
    Inherits frmZaiSwZaimu2InputBase


    ''' <summary>
    ''' Members are numbered by position, so reordering or inserting members changes the integers of
    ''' any that follow.
    ''' </summary>
    Private Enum MoveDenpyo As Integer
        One
        Page
        Click
    End Enum

#Region " メソッド "

#Region " 伝票番号 "




#End Region

#End Region

End Class
