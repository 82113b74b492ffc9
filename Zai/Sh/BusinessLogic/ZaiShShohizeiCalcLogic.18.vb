Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    'ー地方消費税配分計算用


    Private Sub TransferCalcDataToVR030Fuhyo5x3(
            ByVal targetTable As DataTable,
            ByVal sourceDt As DataTable,
            ByVal userID As String)

        ' Only the first row of each table is used. If either the target or the source table is
        ' empty, Rows(0) throws IndexOutOfRangeException before any value is written.
        Dim targetRow As System.Data.DataRow = targetTable.Rows(0)
        Dim colMap As Dictionary(Of String, String)

        'From
        Dim sourceDr As System.Data.DataRow = sourceDt.Rows(0)
        ' Keys name columns of the 5-3 target row and values name columns of the 5-1 source row.
        ' Dictionary.Add throws ArgumentException when a key repeats, so each target column can
        ' appear only once, while one source column could in principle feed several keys.
        Dim columnFromTo As New Dictionary(Of String, String)
        columnFromTo.Add("JimushoID", "JimushoID")
        columnFromTo.Add("NaibuID", "NaibuID")

        ' The rename keeps the line number and shifts the column letter, so D becomes A, E becomes
        ' B and F becomes C. For example, Fhyo5_1Kingaku7F feeds Fhyo5_3Kingaku7C, and each paired
        ' Kbn or WariaiKbn column follows the same rename.
        columnFromTo.Add("Fhyo5_3Kingaku1A", "Fhyo5_1Kingaku1D")
        columnFromTo.Add("Fhyo5_3Kingaku1AKbn", "Fhyo5_1Kingaku1DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku1B", "Fhyo5_1Kingaku1E")
        columnFromTo.Add("Fhyo5_3Kingaku1BKbn", "Fhyo5_1Kingaku1EKbn")
        columnFromTo.Add("Fhyo5_3Kingaku2A", "Fhyo5_1Kingaku2D")
        columnFromTo.Add("Fhyo5_3Kingaku2B", "Fhyo5_1Kingaku2E")
        columnFromTo.Add("Fhyo5_3Kingaku3A", "Fhyo5_1Kingaku3D")
        columnFromTo.Add("Fhyo5_3Kingaku3B", "Fhyo5_1Kingaku3E")


        columnFromTo.Add("Fhyo5_3Kingaku6A", "Fhyo5_1Kingaku6D")
        columnFromTo.Add("Fhyo5_3Kingaku6AKbn", "Fhyo5_1Kingaku6DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku6B", "Fhyo5_1Kingaku6E")
        columnFromTo.Add("Fhyo5_3Kingaku6BKbn", "Fhyo5_1Kingaku6EKbn")
        columnFromTo.Add("Fhyo5_3Kingaku6C", "Fhyo5_1Kingaku6F")

        columnFromTo.Add("Fhyo5_3Kingaku7A", "Fhyo5_1Kingaku7D")
        columnFromTo.Add("Fhyo5_3Kingaku7B", "Fhyo5_1Kingaku7E")
        columnFromTo.Add("Fhyo5_3Kingaku7C", "Fhyo5_1Kingaku7F")
        columnFromTo.Add("Fhyo5_3Kingaku7CWariaiKbn", "Fhyo5_1Kingaku7FWariaiKbn")

        columnFromTo.Add("Fhyo5_3Kingaku8A", "Fhyo5_1Kingaku8D")
        columnFromTo.Add("Fhyo5_3Kingaku8B", "Fhyo5_1Kingaku8E")
        columnFromTo.Add("Fhyo5_3Kingaku8C", "Fhyo5_1Kingaku8F")
        columnFromTo.Add("Fhyo5_3Kingaku8CWariaiKbn", "Fhyo5_1Kingaku8FWariaiKbn")

        columnFromTo.Add("Fhyo5_3Kingaku9A", "Fhyo5_1Kingaku9D")
        columnFromTo.Add("Fhyo5_3Kingaku9B", "Fhyo5_1Kingaku9E")
        columnFromTo.Add("Fhyo5_3Kingaku9C", "Fhyo5_1Kingaku9F")
        columnFromTo.Add("Fhyo5_3Kingaku9CWariaiKbn", "Fhyo5_1Kingaku9FWariaiKbn")

        columnFromTo.Add("Fhyo5_3Kingaku10A", "Fhyo5_1Kingaku10D")
        columnFromTo.Add("Fhyo5_3Kingaku10B", "Fhyo5_1Kingaku10E")
        columnFromTo.Add("Fhyo5_3Kingaku10C", "Fhyo5_1Kingaku10F")
        columnFromTo.Add("Fhyo5_3Kingaku10CWariaiKbn", "Fhyo5_1Kingaku10FWariaiKbn")

        columnFromTo.Add("Fhyo5_3Kingaku11A", "Fhyo5_1Kingaku11D")
        columnFromTo.Add("Fhyo5_3Kingaku11B", "Fhyo5_1Kingaku11E")
        columnFromTo.Add("Fhyo5_3Kingaku11C", "Fhyo5_1Kingaku11F")
        columnFromTo.Add("Fhyo5_3Kingaku11CWariaiKbn", "Fhyo5_1Kingaku11FWariaiKbn")

        columnFromTo.Add("Fhyo5_3Kingaku12A", "Fhyo5_1Kingaku12D")
        columnFromTo.Add("Fhyo5_3Kingaku12B", "Fhyo5_1Kingaku12E")
        columnFromTo.Add("Fhyo5_3Kingaku12C", "Fhyo5_1Kingaku12F")
        columnFromTo.Add("Fhyo5_3Kingaku12CWariaiKbn", "Fhyo5_1Kingaku12FWariaiKbn")

        columnFromTo.Add("Fhyo5_3Kingaku13A", "Fhyo5_1Kingaku13D")
        columnFromTo.Add("Fhyo5_3Kingaku13B", "Fhyo5_1Kingaku13E")

        columnFromTo.Add("Fhyo5_3Kingaku14A", "Fhyo5_1Kingaku14D")
        columnFromTo.Add("Fhyo5_3Kingaku14AKbn", "Fhyo5_1Kingaku14DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku14B", "Fhyo5_1Kingaku14E")
        columnFromTo.Add("Fhyo5_3Kingaku14BKbn", "Fhyo5_1Kingaku14EKbn")
        columnFromTo.Add("Fhyo5_3Kingaku15A", "Fhyo5_1Kingaku15D")
        columnFromTo.Add("Fhyo5_3Kingaku15AKbn", "Fhyo5_1Kingaku15DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku15B", "Fhyo5_1Kingaku15E")
        columnFromTo.Add("Fhyo5_3Kingaku15BKbn", "Fhyo5_1Kingaku15EKbn")

        columnFromTo.Add("Fhyo5_3Kingaku16A", "Fhyo5_1Kingaku16D")
        columnFromTo.Add("Fhyo5_3Kingaku16AKbn", "Fhyo5_1Kingaku16DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku16B", "Fhyo5_1Kingaku16E")
        columnFromTo.Add("Fhyo5_3Kingaku16BKbn", "Fhyo5_1Kingaku16EKbn")
        columnFromTo.Add("Fhyo5_3Kingaku17A", "Fhyo5_1Kingaku17D")
        columnFromTo.Add("Fhyo5_3Kingaku17AKbn", "Fhyo5_1Kingaku17DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku17B", "Fhyo5_1Kingaku17E")
        columnFromTo.Add("Fhyo5_3Kingaku17BKbn", "Fhyo5_1Kingaku17EKbn")

        columnFromTo.Add("Fhyo5_3Kingaku18A", "Fhyo5_1Kingaku18D")
        columnFromTo.Add("Fhyo5_3Kingaku18AKbn", "Fhyo5_1Kingaku18DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku18B", "Fhyo5_1Kingaku18E")
        columnFromTo.Add("Fhyo5_3Kingaku18BKbn", "Fhyo5_1Kingaku18EKbn")
        columnFromTo.Add("Fhyo5_3Kingaku19A", "Fhyo5_1Kingaku19D")
        columnFromTo.Add("Fhyo5_3Kingaku19AKbn", "Fhyo5_1Kingaku19DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku19B", "Fhyo5_1Kingaku19E")
        columnFromTo.Add("Fhyo5_3Kingaku19BKbn", "Fhyo5_1Kingaku19EKbn")

        columnFromTo.Add("Fhyo5_3Kingaku20AKbn", "Fhyo5_1Kingaku20DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku20BKbn", "Fhyo5_1Kingaku20EKbn")
        columnFromTo.Add("Fhyo5_3Kingaku21AKbn", "Fhyo5_1Kingaku21DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku21BKbn", "Fhyo5_1Kingaku21EKbn")

        columnFromTo.Add("Fhyo5_3Kingaku22AKbn", "Fhyo5_1Kingaku22DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku22BKbn", "Fhyo5_1Kingaku22EKbn")
        columnFromTo.Add("Fhyo5_3Kingaku23AKbn", "Fhyo5_1Kingaku23DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku23BKbn", "Fhyo5_1Kingaku23EKbn")

        columnFromTo.Add("Fhyo5_3Kingaku24AKbn", "Fhyo5_1Kingaku24DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku24BKbn", "Fhyo5_1Kingaku24EKbn")
        columnFromTo.Add("Fhyo5_3Kingaku25AKbn", "Fhyo5_1Kingaku25DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku25BKbn", "Fhyo5_1Kingaku25EKbn")

        columnFromTo.Add("Fhyo5_3Kingaku26AKbn", "Fhyo5_1Kingaku26DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku26BKbn", "Fhyo5_1Kingaku26EKbn")
        columnFromTo.Add("Fhyo5_3Kingaku27AKbn", "Fhyo5_1Kingaku27DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku27BKbn", "Fhyo5_1Kingaku27EKbn")

        columnFromTo.Add("Fhyo5_3Kingaku28AKbn", "Fhyo5_1Kingaku28DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku28BKbn", "Fhyo5_1Kingaku28EKbn")
        columnFromTo.Add("Fhyo5_3Kingaku29AKbn", "Fhyo5_1Kingaku29DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku29BKbn", "Fhyo5_1Kingaku29EKbn")

        columnFromTo.Add("Fhyo5_3Kingaku30AKbn", "Fhyo5_1Kingaku30DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku30BKbn", "Fhyo5_1Kingaku30EKbn")
        columnFromTo.Add("Fhyo5_3Kingaku31AKbn", "Fhyo5_1Kingaku31DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku31BKbn", "Fhyo5_1Kingaku31EKbn")

        columnFromTo.Add("Fhyo5_3Kingaku32AKbn", "Fhyo5_1Kingaku32DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku32BKbn", "Fhyo5_1Kingaku32EKbn")
        columnFromTo.Add("Fhyo5_3Kingaku33AKbn", "Fhyo5_1Kingaku33DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku33BKbn", "Fhyo5_1Kingaku33EKbn")

        columnFromTo.Add("Fhyo5_3Kingaku34AKbn", "Fhyo5_1Kingaku34DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku34BKbn", "Fhyo5_1Kingaku34EKbn")
        columnFromTo.Add("Fhyo5_3Kingaku35AKbn", "Fhyo5_1Kingaku35DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku35BKbn", "Fhyo5_1Kingaku35EKbn")

        columnFromTo.Add("Fhyo5_3Kingaku36AKbn", "Fhyo5_1Kingaku36DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku36BKbn", "Fhyo5_1Kingaku36EKbn")
        columnFromTo.Add("Fhyo5_3Kingaku37AKbn", "Fhyo5_1Kingaku37DKbn")
        columnFromTo.Add("Fhyo5_3Kingaku37BKbn", "Fhyo5_1Kingaku37EKbn")

        columnFromTo.Add("Fhyo5_3Keisanshiki37C", "Fhyo5_1Keisanshiki37F")
        columnFromTo.Add("Fhyo5_3Keisanshiki37CKbn", "Fhyo5_1Keisanshiki37FKbn")

        colMap = columnFromTo

        ' All the copying for this form happens in this one CopyRowData call. Adding, removing or
        ' renaming a mapped column means editing the dictionary above.
        CopyRowData(targetRow, sourceDr, colMap, userID)

        ' AcceptChanges sets the row's state to Unchanged and makes the copied values its original
        ' values, so a later data adapter update would not treat them as pending changes.
        targetRow.AcceptChanges()
        ' Setting the variable to Nothing only clears this local reference. The row itself stays
        ' in targetTable.
        targetRow = Nothing

        Return
    End Sub

    Private Sub TransferCalcDataToVR030Fuhyo4x3(
            ByVal targetTable As DataTable,
            ByVal sourceDt As DataTable,
            ByVal userID As String)

        ' As in the other copy routines, the first row of targetTable and sourceDt must exist.
        Dim targetRow As System.Data.DataRow = targetTable.Rows(0)
        Dim colMap As Dictionary(Of String, String)


        'From
        Dim sourceDr As System.Data.DataRow = sourceDt.Rows(0)
        Dim columnFromTo As New Dictionary(Of String, String)
        columnFromTo.Add("JimushoID", "JimushoID")
        columnFromTo.Add("NaibuID", "NaibuID")

        columnFromTo.Add("Fhyo4_3Kingaku1A", "Fhyo4_1Kingaku1D")
        columnFromTo.Add("Fhyo4_3Kingaku1AKbn", "Fhyo4_1Kingaku1DKbn")
        columnFromTo.Add("Fhyo4_3Kingaku1B", "Fhyo4_1Kingaku1E")
        columnFromTo.Add("Fhyo4_3Kingaku1BKbn", "Fhyo4_1Kingaku1EKbn")
        columnFromTo.Add("Fhyo4_3Kingaku1_1A", "Fhyo4_1Kingaku1_1D")
        columnFromTo.Add("Fhyo4_3Kingaku1_1AKbn", "Fhyo4_1Kingaku1_1DKbn")
        columnFromTo.Add("Fhyo4_3Kingaku1_1B", "Fhyo4_1Kingaku1_1E")
        columnFromTo.Add("Fhyo4_3Kingaku1_1BKbn", "Fhyo4_1Kingaku1_1EKbn")

        columnFromTo.Add("Fhyo4_3Kingaku4AKbn", "Fhyo4_1Kingaku4DKbn")
        columnFromTo.Add("Fhyo4_3Kingaku4BKbn", "Fhyo4_1Kingaku4EKbn")
        columnFromTo.Add("Fhyo4_3Kingaku5AKbn", "Fhyo4_1Kingaku5DKbn")
        columnFromTo.Add("Fhyo4_3Kingaku5BKbn", "Fhyo4_1Kingaku5EKbn")

        columnFromTo.Add("Fhyo4_3Kingaku6A", "Fhyo4_1Kingaku6D")
        columnFromTo.Add("Fhyo4_3Kingaku6B", "Fhyo4_1Kingaku6E")

        colMap = columnFromTo

        ' After this copy, Fhyo4_3Kingaku10CKbn and Fhyo4_3Kingaku11CKbn are set to False
        ' directly. Neither is a key in the map, so both end up False whatever the source row
        ' holds.
        CopyRowData(targetRow, sourceDr, colMap, userID)

        '最後に項目リストに含まれていない項目の処理をする
        targetRow("Fhyo4_3Kingaku10CKbn") = False
        targetRow("Fhyo4_3Kingaku11CKbn") = False

        ' Committing after the two direct writes makes them part of the row's original values,
        ' together with the copied columns.
        targetRow.AcceptChanges()
        targetRow = Nothing

        Return
    End Sub

    Private Sub TransferCalcDataToVR051Fhyo2x3(
            ByVal targetTable As DataTable,
            ByVal sourceDt As DataTable,
            ByVal userID As String)

        ' Same first-row rule. The target is the 2-3 row and the source is the 2-1 row.
        Dim targetRow As System.Data.DataRow = targetTable.Rows(0)
        Dim colMap As Dictionary(Of String, String)

        'From
        Dim sourceDr As System.Data.DataRow = sourceDt.Rows(0)
        Dim columnFromTo As New Dictionary(Of String, String)
        columnFromTo.Add("JimushoID", "JimushoID")
        columnFromTo.Add("NaibuID", "NaibuID")

        columnFromTo.Add("Fhyo2_3Kingaku1A", "Fhyo2_1Kingaku1D")
        columnFromTo.Add("Fhyo2_3Kingaku1AKbn", "Fhyo2_1Kingaku1DKbn")
        columnFromTo.Add("Fhyo2_3Kingaku1B", "Fhyo2_1Kingaku1E")
        columnFromTo.Add("Fhyo2_3Kingaku1BKbn", "Fhyo2_1Kingaku1EKbn")
        columnFromTo.Add("Fhyo2_3Kingaku2C", "Fhyo2_1Kingaku2F")
        columnFromTo.Add("Fhyo2_3Kingaku3C", "Fhyo2_1Kingaku3F")
        columnFromTo.Add("Fhyo2_3Kingaku6C", "Fhyo2_1Kingaku6F")

        ' KazeiUriageRateKbn has the same name on both sides, so it is copied across without a
        ' rename.
        columnFromTo.Add("KazeiUriageRateKbn", "KazeiUriageRateKbn")

        columnFromTo.Add("Fhyo2_3Kingaku9A", "Fhyo2_1Kingaku9D")
        columnFromTo.Add("Fhyo2_3Kingaku9AKbn", "Fhyo2_1Kingaku9DKbn")
        columnFromTo.Add("Fhyo2_3Kingaku9B", "Fhyo2_1Kingaku9E")
        columnFromTo.Add("Fhyo2_3Kingaku9BKbn", "Fhyo2_1Kingaku9EKbn")
        columnFromTo.Add("Fhyo2_3Kingaku10A", "Fhyo2_1Kingaku10D")
        columnFromTo.Add("Fhyo2_3Kingaku10AKbn", "Fhyo2_1Kingaku10DKbn")
        columnFromTo.Add("Fhyo2_3Kingaku10B", "Fhyo2_1Kingaku10E")
        columnFromTo.Add("Fhyo2_3Kingaku10BKbn", "Fhyo2_1Kingaku10EKbn")
        columnFromTo.Add("Fhyo2_3Kingaku11A", "Fhyo2_1Kingaku11D")
        columnFromTo.Add("Fhyo2_3Kingaku11B", "Fhyo2_1Kingaku11E")
        columnFromTo.Add("Fhyo2_3Kingaku12A", "Fhyo2_1Kingaku12D")
        columnFromTo.Add("Fhyo2_3Kingaku12AKbn", "Fhyo2_1Kingaku12DKbn")
        columnFromTo.Add("Fhyo2_3Kingaku12B", "Fhyo2_1Kingaku12E")
        columnFromTo.Add("Fhyo2_3Kingaku12BKbn", "Fhyo2_1Kingaku12EKbn")
        columnFromTo.Add("Fhyo2_3Kingaku13B", "Fhyo2_1Kingaku13E")
        columnFromTo.Add("Fhyo2_3Kingaku14B", "Fhyo2_1Kingaku14E")
        columnFromTo.Add("Fhyo2_3Kingaku14BKbn", "Fhyo2_1Kingaku14EKbn")
        columnFromTo.Add("Fhyo2_3Kingaku15A", "Fhyo2_1Kingaku15D")
        columnFromTo.Add("Fhyo2_3Kingaku15B", "Fhyo2_1Kingaku15E")
        columnFromTo.Add("Fhyo2_3Kingaku16A", "Fhyo2_1Kingaku16D")
        columnFromTo.Add("Fhyo2_3Kingaku16B", "Fhyo2_1Kingaku16E")
        columnFromTo.Add("Fhyo2_3Kingaku19A", "Fhyo2_1Kingaku19D")
        columnFromTo.Add("Fhyo2_3Kingaku19B", "Fhyo2_1Kingaku19E")
        columnFromTo.Add("Fhyo2_3Kingaku20A", "Fhyo2_1Kingaku20D")
        columnFromTo.Add("Fhyo2_3Kingaku20B", "Fhyo2_1Kingaku20E")

        columnFromTo.Add("Fhyo2_3Kingaku26AKbn", "Fhyo2_1Kingaku26DKbn")
        columnFromTo.Add("Fhyo2_3Kingaku26BKbn", "Fhyo2_1Kingaku26EKbn")
        columnFromTo.Add("Fhyo2_3Kingaku27AKbn", "Fhyo2_1Kingaku27DKbn")
        columnFromTo.Add("Fhyo2_3Kingaku27BKbn", "Fhyo2_1Kingaku27EKbn")

        columnFromTo.Add("Fhyo2_3Kingaku28A", "Fhyo2_1Kingaku28D")
        columnFromTo.Add("Fhyo2_3Kingaku28B", "Fhyo2_1Kingaku28E")


        colMap = columnFromTo


        CopyRowData(targetRow, sourceDr, colMap, userID)

        ' The row is committed once all the mapped columns have been written.
        targetRow.AcceptChanges()
        targetRow = Nothing

        Return
    End Sub

    Private Sub TransferCalcDataToVR051Fhyo6(
            ByVal targetTable As DataTable,
            ByVal sourceDtFhyo1_1 As DataTable,
            ByVal sourceDtFhyo2_1 As DataTable,
            ByVal userID As String)

        ' This target row gets its values in two passes, first from the Fhyo1_1 row and then from
        ' the Fhyo2_1 row.
        Dim targetRow As System.Data.DataRow = targetTable.Rows(0)
        Dim colMap As Dictionary(Of String, String)

        'From
        Dim sourceDr As System.Data.DataRow = sourceDtFhyo1_1.Rows(0)
        Dim columnFromTo As New Dictionary(Of String, String)
        columnFromTo.Add("JimushoID", "JimushoID")
        columnFromTo.Add("NaibuID", "NaibuID")

        columnFromTo.Add("Fhyo6Kingaku1A", "Fhyo1_1Kingaku1_1D")
        columnFromTo.Add("Fhyo6Kingaku1AKbn", "Fhyo1_1Kingaku1_1DKbn")
        ' For 1B only the flag is mapped. The 1B amount itself is a sum written after the copy.
        columnFromTo.Add("Fhyo6Kingaku1BKbn", "Fhyo1_1Kingaku1_1EKbn")
        columnFromTo.Add("Fhyo6Kingaku2A", "Fhyo1_1Kingaku1D")
        columnFromTo.Add("Fhyo6Kingaku2AKbn", "Fhyo1_1Kingaku1DKbn")
        columnFromTo.Add("Fhyo6Kingaku2B", "Fhyo1_1Kingaku1E")
        columnFromTo.Add("Fhyo6Kingaku2BKbn", "Fhyo1_1Kingaku1EKbn")
        columnFromTo.Add("Fhyo6Kingaku3A", "Fhyo1_1Kingaku2D")
        columnFromTo.Add("Fhyo6Kingaku3AKbn", "Fhyo1_1Kingaku2DKbn")
        columnFromTo.Add("Fhyo6Kingaku3B", "Fhyo1_1Kingaku2E")
        columnFromTo.Add("Fhyo6Kingaku3BKbn", "Fhyo1_1Kingaku2EKbn")

        columnFromTo.Add("Fhyo6Kingaku5A", "Fhyo1_1Kingaku5_1D")

        columnFromTo.Add("Fhyo6Kingaku8A", "Fhyo1_1Kingaku6D")
        columnFromTo.Add("Fhyo6Kingaku8B", "Fhyo1_1Kingaku6E")
        colMap = columnFromTo

        CopyRowData(targetRow, sourceDr, colMap, userID)

        ' Each sum adds the _1 and _2 sub-lines of the E column after passing both through NDec.
        ' For example, 1_1E = 500 and 1_2E = 300 give 1B = 800. These writes come after the first
        ' copy, and its map has no 1B or 5B key.
        targetRow("Fhyo6Kingaku1B") = NDec(sourceDr("Fhyo1_1Kingaku1_1E")) + NDec(sourceDr("Fhyo1_1Kingaku1_2E"))
        targetRow("Fhyo6Kingaku5B") = NDec(sourceDr("Fhyo1_1Kingaku5_1E")) + NDec(sourceDr("Fhyo1_1Kingaku5_2E"))

        'From
        sourceDr = sourceDtFhyo2_1.Rows(0)
        ' The second map is a new dictionary and omits JimushoID and NaibuID, which the first pass
        ' already mapped. It takes only the line-28 D and E amounts from the Fhyo2_1 row into 4A
        ' and 4B.
        columnFromTo = New Dictionary(Of String, String)

        columnFromTo.Add("Fhyo6Kingaku4A", "Fhyo2_1Kingaku28D")
        columnFromTo.Add("Fhyo6Kingaku4B", "Fhyo2_1Kingaku28E")
        colMap = columnFromTo

        CopyRowData(targetRow, sourceDr, colMap, userID)

        ' AcceptChanges runs once, after both copy passes and the two sums have been written.
        targetRow.AcceptChanges()
        targetRow = Nothing

        Return
    End Sub


    'VR051　経過措置と新税率両方（１０％）

    '2016/03/03 追加 消費税計算プロシジャー呼び出し　VR051帳票ロジックへ移植
    Private Sub TransferCalcDataTo10PerFuhyo4x1VR051Yoshiki(ByVal targetTable As DataTable, ByVal sourceDs As CZaiTotalShohizeiDenpyoKekkaInfoData, ByVal zaiDivideVR051CalcData As CZaiDivideVR051CalcData)

        ' The target's first row is filled column by column here rather than through CopyRowData,
        ' and the first row of C_ZaiDivideVR051Calc must also exist.
        Dim targetRow As System.Data.DataRow = targetTable.Rows(0)


        '経過措置　単価
        Dim KeikaSochiTankaCalcData As System.Data.DataRow = zaiDivideVR051CalcData.C_ZaiDivideVR051Calc(0)

        ' These four arrays are parallel and indexed by i2. Index 0 pairs DenpyoKbn "4" with
        ' suffix D, divisor 108 and rate 6.24, and index 1 pairs "5" with suffix E, divisor 110
        ' and rate 7.8. The loop bound comes from DenpyoKbnList alone.
        Dim DenpyoKbnList As String() = {"4", "5"}
        Dim kojinFuhyoList As String() = {"D", "E"}
        Dim ZeiKbnBunbo As Decimal() = {108D, 110D}
        Dim ZeiKbnPercent As Decimal() = {6.24D, 7.8D}

        'ColumnList
        Dim kojinInputColumns As String() = {"Fhyo4_1Kingaku1DKbn", "Fhyo4_1Kingaku1EKbn", _
                                            "Fhyo4_1Kingaku1_1DKbn", "Fhyo4_1Kingaku1_1EKbn", _
                                            "Fhyo4_1Kingaku4DKbn", "Fhyo4_1Kingaku4EKbn", _
                                            "Fhyo4_1Kingaku5DKbn", "Fhyo4_1Kingaku5EKbn", _
                                            "Fhyo4_1Kingaku11EKbn", "Fhyo4_1Kingaku12EKbn"}

        ' Every listed flag is set to False before the loop. The loop writes only amount columns,
        ' so these flags are still False when the row is committed.
        SetColumnBoolValuesAll(targetRow, kojinInputColumns.ToArray(), False)

        For i2 = 0 To DenpyoKbnList.Length - 1

            Dim DenpyoKbn As String = DenpyoKbnList(i2)
            Dim fuhyoPostFix As String = kojinFuhyoList(i2)
            Dim ZeirigakuKeisanBunbo As Decimal = ZeiKbnBunbo(i2)
            Dim ZeiritsuPercent As Decimal = ZeiKbnPercent(i2)

            Dim ColName As String

            ColName = String.Format("Fhyo4_1Kingaku1{0}", fuhyoPostFix)
            targetRow(ColName) = RoundDownUnder1000(NDec(KeikaSochiTankaCalcData(ColName)))

            ColName = String.Format("Fhyo4_1Kingaku1_1{0}", fuhyoPostFix)
            targetRow(ColName) = KeikaSochiTankaCalcData(ColName)


            'シート4（１）　⑥控除対象仕入税額
            ColName = String.Format("Fhyo4_1Kingaku6{0}", fuhyoPostFix)

            Dim GokeiGaku As Decimal
            GokeiGaku = TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("A"), KashidaoreSonshitsuKazeiKbn, DenpyoKbn) _
                    + TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("B"), KashidaoreSonshitsuKazeiKbn, DenpyoKbn) _
                    + TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("C"), KashidaoreSonshitsuKazeiKbn, DenpyoKbn)


            ' The product is formed before the division. For index 0, a total of 108000 gives
            ' 108000 × 6.24 / 108 = 6240; for index 1, 110000 gives 110000 × 7.8 / 110 = 7800. The
            ' result then goes to Math.RoundDown with 0 digits.
            targetRow(ColName) = Math.RoundDown(GokeiGaku * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0)

        Next i2


        ' The row is committed after both suffixes have been written.
        targetRow.AcceptChanges()
        targetRow = Nothing

    End Sub

    '7-5
    Private Sub TransferCalcDataTo10PerFuhyo4x2VR051Yoshiki(
        ByVal targetTable As DataTable,
        ByVal sourceDs As CZaiTotalShohizeiDenpyoKekkaInfoData,
        ByVal zaiDivideVR051CalcData As CZaiDivideVR051CalcData)

        ' The steps match the 4-1 routine, but here the target uses Fhyo4_2 columns and the
        ' per-rate values come from class-level arrays instead of local ones.
        Dim targetRow As System.Data.DataRow = targetTable.Rows(0)

        '経過措置　単価
        Dim KeikaSochiTankaCalcData As System.Data.DataRow = zaiDivideVR051CalcData.C_ZaiDivideVR051Calc(0)


        Dim kojinInputColumns As String() = {"Fhyo4_2Kingaku1AKbn", "Fhyo4_2Kingaku1BKbn", "Fhyo4_2Kingaku1CKbn", _
                                            "Fhyo4_2Kingaku4AKbn", "Fhyo4_2Kingaku4BKbn", "Fhyo4_2Kingaku4CKbn", _
                                            "Fhyo4_2Kingaku5AKbn", "Fhyo4_2Kingaku5BKbn", "Fhyo4_2Kingaku5CKbn", _
                                            "Fhyo4_2Kingaku11BKbn", "Fhyo4_2Kingaku11CKbn", _
                                            "Fhyo4_2Kingaku12BKbn", "Fhyo4_2Kingaku12CKbn"}

        SetColumnBoolValuesAll(targetRow, kojinInputColumns.ToArray(), False)

        ' The loop length comes from ZeiritsuKubunList. ColumnZeiritsuPostFixList,
        ' ZeirigakuKeisanBunboKokuzei and ZeiritsuPercentKokuzei are read at the same index, so
        ' each must hold at least as many entries. Their contents are set outside this routine.
        For i2 = 0 To ZeiritsuKubunList.Length - 1

            Dim DenpyoKbn As String = ZeiritsuKubunList(i2)
            Dim fuhyoPostFix As String = ColumnZeiritsuPostFixList(i2)
            Dim ZeirigakuKeisanBunbo As Decimal = ZeirigakuKeisanBunboKokuzei(i2)
            Dim ZeiritsuPercent As Decimal = ZeiritsuPercentKokuzei(i2)

            Dim ColName As String

            ColName = String.Format("Fhyo4_2Kingaku1{0}", fuhyoPostFix)
            targetRow(ColName) = RoundDownUnder1000(NDec(KeikaSochiTankaCalcData(ColName)))

            ColName = String.Format("Fhyo4_2Kingaku1_1{0}", fuhyoPostFix)
            targetRow(ColName) = KeikaSochiTankaCalcData(ColName)


            '経過措置あり　⑥控除対象仕入税額
            ColName = String.Format("Fhyo4_2Kingaku6{0}", fuhyoPostFix)


            Dim GokeiGaku As Decimal
            ' The line-6 total again sums the A, B and C shukeiColumnNames results for the current
            ' DenpyoKbn.
            GokeiGaku = TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("A"), KashidaoreSonshitsuKazeiKbn, DenpyoKbn) +
                TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("B"), KashidaoreSonshitsuKazeiKbn, DenpyoKbn) +
                TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("C"), KashidaoreSonshitsuKazeiKbn, DenpyoKbn)


            targetRow(ColName) = Math.RoundDown(GokeiGaku * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0)


        Next i2

        ' AcceptChanges commits every column written by the loop and the cleared flags in one
        ' step.
        targetRow.AcceptChanges()
        targetRow = Nothing

    End Sub

End Class
