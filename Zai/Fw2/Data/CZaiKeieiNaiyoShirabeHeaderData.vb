Option Explicit On

Imports System

Partial public Class CZaiKeieiNaiyoShirabeHeaderData
End class
