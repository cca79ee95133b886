' Reads tab-separated text from the clipboard, as copied from a spreadsheet, and writes budget
' rates into dtResourceLibrary rows matched on CmoResLiId. Both routines reject the paste unless
' the first row has the expected column count, and they then walk the rows in order.
' ExcelImportAndUpdateResources also adds codes not yet in the library. Both save through
' UpdateLibResources after the loop, even when an exception stopped it part way.
Imports DevExpress.Export.Xl
Imports DevExpress.XtraEditors

Module modIxverentions

    Public dtDataConn As New DataTable
    Public taDataConn As New MySqlConnector.MySqlDataAdapter
    Public sqlDataConn As String = "SELECT * FROM itdataconn"

#Region "ExcelTool"


    Public Sub ExcelUpdateResourceRates()
        ' CR and LF are split on separately and empty entries are dropped. This removes both the
        ' empty piece between each CR LF pair and any blank lines, so "A\t5\r\nB\t6\r\n" gives two
        ' rows.
        Dim Newline() As Char = {Chr(13), Chr(10)}
        Dim Sep() As Char = {Chr(9)}
        Dim iData As IDataObject = Clipboard.GetDataObject()
        Dim stringClipBoard As String = iData.GetData(DataFormats.Text)
        If stringClipBoard Is Nothing Then Exit Sub
        Dim rows() As String = stringClipBoard.Split(Newline, StringSplitOptions.RemoveEmptyEntries)
        If rows.Length = 0 Then Exit Sub
        Dim i As Integer = 0

        Dim itemsClipboard() As String = rows(i).Split(Sep)

        ' Only the first row's column count is checked. A later row with fewer cells throws when
        ' it is indexed and ends the loop through the catch.
        If itemsClipboard.Length <> 2 Then
            XtraMessageBox.Show("You have copied too many Columns, you can only paste 2 columns: Resource Code and Resource Rate, Please re-copy and try again", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Try
            Do While i < rows.Length
                itemsClipboard = rows(i).Split(Sep)
                Dim resCode As String = itemsClipboard(0)
                ' An exact match on the pasted code. If no row matches, foundResource(0) throws,
                ' and the rows after it are not processed.
                Dim foundResource() As DataRow = dtResourceLibrary.Select("CmoResLiId='" & resCode & "'")
                Dim resUi As Integer = foundResource(0)("CmoresLiUi")
                Dim resType As Integer = foundResource(0)("CmoResLiTy")
                ' Type 200 is the code the import maps from "Operated Equipment". Such rows keep
                ' their existing rate.
                If resType = 200 Then
                    ' not equipment update
                Else
                    ' Implicit String-to-Decimal conversion, so "12.50" gives 12.5. Non-numeric
                    ' text throws into the catch.
                    Dim resBudgetRate As Decimal = itemsClipboard(1)
                    foundResource(0)("CmoResLiBr") = resBudgetRate
                End If
                i += 1
            Loop

        Catch ex As Exception
            XtraMessageBox.Show("Columns were not in the correct order or have data issues!", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        ' Runs whether or not the loop finished, so rates set before a failing row are saved.
        UpdateLibResources()
    End Sub

    Public Sub ExcelImportAndUpdateResources()
        Dim Newline() As Char = {Chr(13), Chr(10)}
        Dim Sep() As Char = {Chr(9)}
        Dim iData As IDataObject = Clipboard.GetDataObject()
        Dim stringClipBoard As String = iData.GetData(DataFormats.Text)
        If stringClipBoard Is Nothing Then Exit Sub
        Dim rows() As String = stringClipBoard.Split(Newline, StringSplitOptions.RemoveEmptyEntries)
        If rows.Length = 0 Then Exit Sub
        Dim i As Integer = 0

        Dim itemsClipboard() As String = rows(i).Split(Sep)

        ' The loop reads the code from column 1, the description from column 3, the unit from
        ' column 4, the rate from column 5 and the type name from column 6.
        If itemsClipboard.Length <> 6 Then
            XtraMessageBox.Show("You have copied the wrong number of Columns, you need to paste 6 columns, Please re-copy and try again", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Any exception ends the import with a message. The library is saved after the loop, so
        ' rates set before it are kept.
        Try
            Do While i < rows.Length
                itemsClipboard = rows(i).Split(Sep)
                Dim resCode As String = itemsClipboard(0)
                Dim resDesc As String = itemsClipboard(1)
                resDesc = itemsClipboard(2)
                Dim resUnit As String = itemsClipboard(3)
                ' The rate is converted before the type is checked, so a bad rate ends the import
                ' even on a row whose type would be skipped.
                Dim resRate As Decimal = itemsClipboard(4)
                Dim resTypeSer As String = itemsClipboard(5)
                Dim resType As Integer
                ' Maps the type name to its numeric code. An unknown name shows a message and
                ' skips only that row; the import goes on.
                Select Case resTypeSer
                    Case "Labor"
                        resType = 100
                    Case "Operated Equipment"
                        resType = 200
                    Case "Misc Equipment"
                        resType = 210
                    Case "Materials"
                        resType = 300
                    Case "Subcontractor"
                        resType = 400
                    Case "Other"
                        resType = 500
                    Case Else
                        XtraMessageBox.Show(resDesc & " could not be imported, incorrect Resource Type: " & itemsClipboard(5))
                        i += 1
                        Continue Do
                End Select

                Dim resLib() As DataRow = dtResourceLibrary.Select("CmoResLiId='" & resCode & "'")
                If resLib.Length = 0 Then
                    'add to library
                    Dim newResRow As DataRow = dtResourceLibrary.NewRow
                    ' The new row's CmoResLiUi comes from GetMaxValue on cmoresli, not from the
                    ' pasted data.
                    newResRow("CmoResLiUi") = GetMaxValue("cmoresli", "CmoResLiUi", 10000)
                    newResRow("CmoResLiId") = resCode
                    newResRow("CmoResLiDe") = resDesc
                    newResRow("CmoResLiUm") = resUnit
                    newResRow("CmoResLiTy") = resType
                    dtResourceLibrary.Rows.Add(newResRow)
                    ' Pointing resLib at the new row lets the rate step below handle added and
                    ' existing resources alike.
                    resLib = New DataRow() {newResRow}
                    UpdateLibResources()
                Else
                    ' do nothing
                End If

                Dim resUi As Integer = resLib(0)("CmoresLiUi")
                ' The type is read back from the library row. For an existing resource, the pasted
                ' type only decides whether the row is skipped and never changes the stored type.
                resType = resLib(0)("CmoResLiTy")
                ' A newly added type 200 resource gets no CmoResLiBr value here.
                If resType = 200 Then
                    ' not equipment update
                Else
                    resRate = itemsClipboard(4)
                    resLib(0)("CmoResLiBr") = resRate
                End If
                i += 1
            Loop

        Catch ex As Exception
            XtraMessageBox.Show("Columns were not in the correct order or have data issues!", "Paste Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        UpdateLibResources()
    End Sub


#End Region


End Module
