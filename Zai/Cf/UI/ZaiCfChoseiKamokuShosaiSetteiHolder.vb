' Holds the data for an adjustment-account detail settings screen as a DataHolder. Two single
' rows, one for an adjustment input category and one for an adjustment account, can be both set
' and read through properties. Five whole datasets (category names, CF account, CF sub-account,
' total account and adjustment input category names) come in through write-only properties and are
' kept in private fields. No property checks or converts its value, so each field keeps exactly
' what the caller last assigned, and Nothing is accepted and kept as is.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfChoseiKamokuShosaiSetteiHolder : Inherits DataHolder

#Region " メンバー変数 "
    '・・・メンバー変数Start・・・'
    ''' <summary>
    ''' 調整区分入力
    ''' </summary>
    Private choseiInputKbnNameDataRow As ZaiCFChoseiInputKbnNameData.M_ZaiCFChoseiInputKbnNameRow
    ''' <summary>
    ''' 調整科目
    ''' </summary>
    Private choseiKamokuDataRow As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow


#End Region

    ''' <summary>
    ''' 調整区分入力
    ''' </summary>
    Public Property ZaiChoseiKamokuInput() As ZaiCFChoseiInputKbnNameData.M_ZaiCFChoseiInputKbnNameRow
        Get
            ' Returns the row last assigned, or Nothing if the setter has not run yet.
            Return choseiInputKbnNameDataRow
        End Get
        Set(ByVal value As ZaiCFChoseiInputKbnNameData.M_ZaiCFChoseiInputKbnNameRow)
            ' Stores the caller's row directly with no check, so assigning Nothing clears it.
            choseiInputKbnNameDataRow = value
        End Set
    End Property

    ''' <summary>
    ''' 調整科目
    ''' </summary>
    Public Property ZaiChoseiKamoku() As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow
        Get
            Return choseiKamokuDataRow
        End Get
        Set(ByVal value As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow)
            choseiKamokuDataRow = value
        End Set
    End Property

#Region " 引継ぎデータ "
    '・・・引継ぎデータStart・・・'
    Private kbnNameInfoDataSet As ZaiKbnNameInfoData
    ''' <summary>
    ''' These fields and kbnNameInfoDataSet are filled only through their write-only setters, and
    ''' the class offers no getter to read them back out.
    ''' </summary>
    Private cfKanjoKamokuDataSet As ZaiCFKanjoKamokuData
    Private cfHojoKamokuDataSet As ZaiCFHojoKamokuData
    Private gokeiKamokuDataSet As ZaiGokeiKamokuData
    Private CFChoseiInputKbnNameDataSet As ZaiCFChoseiInputKbnNameData

    ''' <summary>
    ''' 引継ぎデータセット
    ''' </summary>
    Public WriteOnly Property ZaiKbnNameInfoData() As ZaiKbnNameInfoData
        Set(ByVal value As ZaiKbnNameInfoData)
            kbnNameInfoDataSet = value
        End Set
    End Property

    ''' <summary>
    ''' 勘定科目データ
    ''' </summary>
    Public WriteOnly Property ZaiCFKanjoKamokuData() As ZaiCFKanjoKamokuData
        Set(ByVal value As ZaiCFKanjoKamokuData)
            cfKanjoKamokuDataSet = value
        End Set
    End Property

    ''' <summary>
    ''' 補助科目データ
    ''' </summary>
    Public WriteOnly Property ZaiCFHojoKamokuData() As ZaiCFHojoKamokuData
        Set(ByVal value As ZaiCFHojoKamokuData)
            cfHojoKamokuDataSet = value
        End Set
    End Property

    ''' <summary>
    ''' 合計科目データ
    ''' </summary>
    Public WriteOnly Property ZaiGokeiKamokuData() As ZaiGokeiKamokuData
        Set(ByVal value As ZaiGokeiKamokuData)
            gokeiKamokuDataSet = value
        End Set
    End Property

    ''' <summary>
    ''' CF調整入力区分データ
    ''' </summary>
    Public WriteOnly Property ZaiCFChoseiInputKbnNameData() As ZaiCFChoseiInputKbnNameData
        Set(ByVal value As ZaiCFChoseiInputKbnNameData)
            ' Like the other dataset setters, this overwrites any dataset set earlier.
            CFChoseiInputKbnNameDataSet = value
        End Set
    End Property
    '・・・引継ぎデータEnd・・・'
#End Region


End Class
