' Builds a resource-quantity summary report just before it prints. The query and header text come
' from the public fields, which callers must set first. When prjNu is zero the rows cover every
' project in the prjStatus phase; otherwise they cover that one project. The rows load into a
' DataTable, which becomes the report's data source and feeds the detail labels.
Imports System.ComponentModel
Imports MySqlConnector
Public Class rptCmoResUtCo
    Public prjStatus As Integer
    Public resType As Integer
    ''' <summary>
    ''' Zero selects the whole-phase query; any other value is a project id and needs dt_prj to be
    ''' filled.
    ''' </summary>
    Public prjNu As Integer = 0
    Dim sqlResourceSummary As String
    Public pageHeaderLabel As String = ""
    ''' <summary>
    ''' Only read when prjNu is nonzero; Rows.Find needs prjNu as its primary key.
    ''' </summary>
    Public dt_prj As DataTable

    Private Sub rptCmoResUtCo_BeforePrint(sender As Object, e As CancelEventArgs) Handles Me.BeforePrint
        If prjNu = 0 Then
            ' One row per resource line, counting only rows whose CmoPaySt is 1. IFNULL turns
            ' lines with no orders into 0 ordered, so the remainder is the full quantity. For
            ' example, 10 reserved and 4 ordered leave CmoResQtyRem 6.
            sqlResourceSummary = "SELECT cmoresli.CmoResLiUi,cmoresli.CmoResLiId,cmoresli.CmoResLiTy,cmopayma.CmoPaySt,tdema.TdeId,tdema.TdeCode,tdema.TdeDesc,cmoresli.CmoResLiDe,cmoresma.CmoResUm,Sum(cmoresma.CmoResQty) AS CmoResQtySum,prjma.PrjStPhId,Sum(IFNULL(orditem.OrdItemQty,0)) AS OrdItemQtySum,Sum(cmoresma.CmoResQty)- Sum(IFNULL(orditem.OrdItemQty,0)) AS CmoResQtyRem FROM cmoresma INNER JOIN cmoresli ON cmoresma.CmoResLiId = cmoresli.CmoResLiUi INNER JOIN prjma ON cmoresma.PrjMaId = prjma.PrjMaId LEFT OUTER JOIN (SELECT CmoResMaId, PrjMaId, Sum(OrdItemQty) AS OrdItemQty FROM orditem GROUP BY CmoResMaId, PrjMaId) AS orditem ON cmoresma.CmoResLiId = orditem.CmoResMaId AND prjma.PrjMaId = orditem.PrjMaId INNER JOIN tdema ON cmoresli.CmoResLiTde = tdema.TdeId INNER JOIN cmopayma ON cmoresma.CmoPayId = cmopayma.CmoPayId " &
                "WHERE cmoresli.CmoResLiTy =" & resType & " AND prjma.PrjStPhId =" & prjStatus & " AND cmopayma.CmoPaySt = 1 GROUP BY cmoresli.CmoResLiUi"
            ' Rows.Find searches each lookup table by its primary key, so resType and prjStatus
            ' must both be present there.
            pageHeaderLabel = DropDowns.DT_ResType.Rows.Find(resType).Item("CmoResTyDe") & " Resources for " & DropDowns.DT_PrjStPh.Rows.Find(prjStatus).Item("PrjStPhDe") & " Projects"
        Else
            ' Same query as above, but the phase filter is swapped for a single PrjMaId.
            sqlResourceSummary = "SELECT cmoresli.CmoResLiUi,cmoresli.CmoResLiId,cmoresli.CmoResLiTy,cmopayma.CmoPaySt,tdema.TdeId,tdema.TdeCode,tdema.TdeDesc,cmoresli.CmoResLiDe,cmoresma.CmoResUm,Sum(cmoresma.CmoResQty) AS CmoResQtySum,prjma.PrjStPhId,Sum(IFNULL(orditem.OrdItemQty,0)) AS OrdItemQtySum,Sum(cmoresma.CmoResQty)- Sum(IFNULL(orditem.OrdItemQty,0)) AS CmoResQtyRem FROM cmoresma INNER JOIN cmoresli ON cmoresma.CmoResLiId = cmoresli.CmoResLiUi INNER JOIN prjma ON cmoresma.PrjMaId = prjma.PrjMaId LEFT OUTER JOIN (SELECT CmoResMaId, PrjMaId, Sum(OrdItemQty) AS OrdItemQty FROM orditem GROUP BY CmoResMaId, PrjMaId) AS orditem ON cmoresma.CmoResLiId = orditem.CmoResMaId AND prjma.PrjMaId = orditem.PrjMaId INNER JOIN tdema ON cmoresli.CmoResLiTde = tdema.TdeId INNER JOIN cmopayma ON cmoresma.CmoPayId = cmopayma.CmoPayId " &
                "WHERE cmoresli.CmoResLiTy =" & resType & " AND prjma.PrjMaId =" & prjNu & " AND cmopayma.CmoPaySt = 1 GROUP BY cmoresli.CmoResLiUi"
            pageHeaderLabel = DropDowns.DT_ResType.Rows.Find(resType).Item("CmoResTyDe") & " Resources for " & dt_prj.Rows.Find(prjNu).Item("PrjMaDe")
        End If
        ' Attaches the shared header sub-report.
        srtAlvariaSysHdr.ReportSource() = modReports.GetPrirolioHeaderReport()
        lblPageHeader.Text = pageHeaderLabel

        Dim dt As New DataTable
        Dim da As MySqlDataAdapter = New MySqlDataAdapter
        ' Fills dt with the query result before any binding reads its columns.
        MySqlConnections.LoadDataSimple(dt, da, sqlResourceSummary, "resqtysummary")

        ' Setting the data source makes the detail band repeat once per summary row.
        Me.DataSource = dt

        ' A document created again (a refreshed preview) binds again, so the earlier bindings go.
        Me.lblCmoResLiId.DataBindings.Clear()
        Me.lblCmoResLiDe.DataBindings.Clear()
        Me.lblCmoResQtySum.DataBindings.Clear()
        Me.lblCmoResQtyRem.DataBindings.Clear()
        Me.lblOrdItemQtySum.DataBindings.Clear()
        Me.lblCmoResUm.DataBindings.Clear()
        Me.lblCmoResLiId.DataBindings.Add("Text", dt, "CmoResLiId")
        Me.lblCmoResLiDe.DataBindings.Add("Text", dt, "CmoResLiDe")
        ' "{0:n2}" shows two decimals with group separators, so 1234.5 prints as 1,234.50 under
        ' the current culture.
        Me.lblCmoResQtySum.DataBindings.Add("Text", dt, "CmoResQtySum", "{0:n2}")
        Me.lblCmoResQtyRem.DataBindings.Add("Text", dt, "CmoResQtyRem", "{0:n2}")
        Me.lblOrdItemQtySum.DataBindings.Add("Text", dt, "OrdItemQtySum", "{0:n2}")
        Me.lblCmoResUm.DataBindings.Add("Text", dt, "CmoResUm")

    End Sub

End Class
