' Carries the data objects that make up a ResultData result for the account screen: five created
' with the instance, plus an invoice special-case object. Because the five backing fields are
' created up front, their getters return objects without any set-up. InvoiceTokureiInfoData is an
' auto-property that stays Nothing until assigned. Dispose first disposes every object that is not
' Nothing, and only then sets all six references to Nothing, so a repeated Dispose call finds
' nothing to release.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiMsKanjoKamokuGenponInputResultData
    Inherits ResultData

    ''' <summary>
    ''' Created here so that callers can read and fill these objects straight away. A setter can
    ''' still replace any of them, including with Nothing, which Dispose then skips.
    ''' </summary>
    Private m_ZaiKanjoKamokuGenponData As New ZaiKanjoKamokuGenponData()
    Private m_ZaiKazeiKbnGenponData As New ZaiKazeiKbnGenponData()
    Private m_ZaiYosoGenponData As New ZaiYosoGenponData()
    Private m_ZaiKbnNameInfoData As New ZaiKbnNameInfoData()
    Private m_ZaiZeiritsuData As New ZaiZeiritsuData()

    Property ZaiKanjoKamokuGenponData() As ZaiKanjoKamokuGenponData
        Get
            Return Me.m_ZaiKanjoKamokuGenponData
        End Get
        Set(ByVal value As ZaiKanjoKamokuGenponData)
            Me.m_ZaiKanjoKamokuGenponData = value
        End Set
    End Property

    Property ZaiKazeiKbnGenponData() As ZaiKazeiKbnGenponData
        Get
            Return Me.m_ZaiKazeiKbnGenponData
        End Get
        Set(ByVal value As ZaiKazeiKbnGenponData)
            Me.m_ZaiKazeiKbnGenponData = value
        End Set
    End Property

    Property ZaiYosoGenponData() As ZaiYosoGenponData
        Get
            Return Me.m_ZaiYosoGenponData
        End Get
        Set(ByVal value As ZaiYosoGenponData)
            Me.m_ZaiYosoGenponData = value
        End Set
    End Property

    Property ZaiKbnNameInfoData() As ZaiKbnNameInfoData
        Get
            Return Me.m_ZaiKbnNameInfoData
        End Get
        Set(ByVal value As ZaiKbnNameInfoData)
            Me.m_ZaiKbnNameInfoData = value
        End Set
    End Property
    Property ZaiZeiritsuData() As ZaiZeiritsuData
        Get
            Return Me.m_ZaiZeiritsuData
        End Get
        Set(ByVal value As ZaiZeiritsuData)
            Me.m_ZaiZeiritsuData = value
        End Set
    End Property

    ''' <summary>適格請求書保存方式特例情報データ</summary>
    Property InvoiceTokureiInfoData() As ZaiInvoiceTokureiInfoData

    ''' <summary>
    ''' Disposes whatever objects are held at the time of the call, including ones handed in through
    ''' the setters. Callers therefore give up those objects when they assign them here and must not
    ''' keep using them after Dispose.
    ''' </summary>
    Public Overloads Sub Dispose()
        'ZaiKanjoKamokuGenponDataの破棄
        If Not m_ZaiKanjoKamokuGenponData Is Nothing Then
            Me.m_ZaiKanjoKamokuGenponData.Dispose()
        End If

        'ZaiKazeiKbnGenponDataの破棄
        If Not m_ZaiKazeiKbnGenponData Is Nothing Then
            Me.m_ZaiKazeiKbnGenponData.Dispose()
        End If

        'ZaiYosoGenponDataの破棄
        If Not m_ZaiYosoGenponData Is Nothing Then
            Me.m_ZaiYosoGenponData.Dispose()
        End If

        'ZaiKbnNameInfoDataの破棄
        If Not m_ZaiKbnNameInfoData Is Nothing Then
            Me.m_ZaiKbnNameInfoData.Dispose()
        End If

        'ZaiZeiritsuDataの破棄
        If Not m_ZaiZeiritsuData Is Nothing Then
            Me.m_ZaiZeiritsuData.Dispose()
        End If

        '適格請求書保存方式特例情報データの破棄
        If Not Me.InvoiceTokureiInfoData Is Nothing Then
            ' Goes through the auto-property, whose getter and setter read and write its hidden
            ' backing field directly.
            Me.InvoiceTokureiInfoData.Dispose()
        End If


        ' Clearing runs only after all six disposals. If one of those throws, none of the
        ' references is cleared.
        Me.m_ZaiKanjoKamokuGenponData = Nothing
        Me.m_ZaiKazeiKbnGenponData = Nothing
        Me.m_ZaiYosoGenponData = Nothing
        Me.m_ZaiKbnNameInfoData = Nothing
        Me.m_ZaiZeiritsuData = Nothing
        Me.InvoiceTokureiInfoData = Nothing

    End Sub
End Class
