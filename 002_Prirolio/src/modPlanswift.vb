' Moves data between the application and PlanSwift through the PlanSwift9 automation object, in
' both directions. On import, ImportItemsFromPS or ImportTemplateItemsFromPS picks a root item,
' and LoadTakeOffItems or LoadTemplateItems walks its folders collecting item GUIDs.
' LoadDigitizerItems then resolves each GUID, keeps only measured items and passes each one to
' ItemToMySql, which adds missing units to the shared dtUm table and adds a DataTable row shaped
' by the import type. On export, AddToPlanswift_TemplatePayItems builds a company template folder
' with one folder per trade and one item per library row, and stamps Prirolio properties that
' SyncPlanswiftPayItem then groups. Each entry point that opens the wait form with StartWaitForm
' closes it again with StopWaitForm.
Imports DevExpress.XtraEditors
Imports MySqlConnector
Imports PlanSwift9
Imports CaltaBex
Imports System.Text.RegularExpressions
Imports System.Runtime.InteropServices
Module modPlanswift

    ''' <summary>
    ''' Collects takeoff item GUIDs from the open job, or from the ALVARIA template when prjNu is
    ''' 0, and turns them into rows of dtPlanswiftImport according to importType.
    ''' </summary>
    Public Sub ImportItemsFromPS(ByVal prjNu As String, ByVal importType As String, ByRef dtPlanswiftImport As DataTable, Optional ByVal PayItemId As String = "")

        ' This Catch only sees failures from reaching PlanSwift, locating items or walking the
        ' tree, because LoadDigitizerItems catches its own errors; so no rows have been added by
        ' the time this warning shows.
        Try
            Call StartWaitForm("Prirolio", "Loading...")
            ' All paths below are built from Root.FullPath of this object, so every lookup
            ' resolves inside the item tree of the PlanSwift instance it reaches.
            Dim app As New PlanSwift9.PlanSwift

            ' The parent of the job's Takeoff folder carries the job name, and that name is what
            ' prjNu is compared against below.
            Dim itm As IItem = app.GetItem(app.Root.FullPath() & "\Job\Takeoff")
            ' A project number of 0 reads the ALVARIA template instead of the job takeoff and
            ' skips the project check.
            If prjNu = 0 Then
                itm = app.GetItem(app.Root.FullPath() & "\Storages\Local\Templates\ALVARIA")
            Else
                ' The empty Then branch means a matching name simply continues; only a mismatch
                ' asks the user.
                If itm.ParentItem.Name = prjNu Then
                Else
                    ' The wait form is closed before the question so it does not cover the message
                    ' box; answering No leaves without loading anything.
                    StopWaitForm()
                    If XtraMessageBox.Show("Project Number does not match Planswift, do you want to continue?", "Planswift Import", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Else
                        Exit Sub
                    End If
                End If
            End If


            ' tList holds GUIDs in the order of the folder walk, and LoadDigitizerItems fetches
            ' each item again by GUID, so rows in dtPlanswiftImport follow that same order.
            Dim tList As New List(Of String)
            LoadTakeOffItems(itm, tList)
            Call LoadDigitizerItems(tList, app, dtPlanswiftImport, importType, PayItemId)

        Catch ex As Exception

            XtraMessageBox.Show("Planswift could not load takeoff, open project and try again.", "Planswift Import", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        ' Runs after both success and a handled failure; on the No path it was already called
        ' before Exit Sub.
        StopWaitForm()
    End Sub
    ''' <summary>
    ''' Creates a Linear item named New Takeoff under the open job, makes it the active item and
    ''' starts takeoff so the user can measure it in PlanSwift; any failure, including a missing
    ''' job, is shown in a message box.
    ''' </summary>
    Public Sub GetPlanswiftItem()
        Dim app As PlanSwift9.PlanSwift = Nothing
        Try
            app = New PlanSwift9.PlanSwift

            ' PlanSwift is made visible first so the user can see the takeoff that StartTakeoff
            ' begins.
            app.Visible = True
            Dim jobFolder As PlanSwift9.IItem = app.GetItem(app.Root.FullPath & "\Job")
            ' A missing Job item is turned into an exception so it ends up in the same message box
            ' as automation errors.
            If jobFolder Is Nothing Then
                Throw New Exception("No active PlanSwift job.")
            End If
            Dim item As PlanSwift9.Item

            ' NewItem takes the PlanSwift item type first and the display name second; Quantity
            ' starts at 0 until something is measured.
            item = jobFolder.NewItem("Linear", "New Takeoff")
            item.Description = "Created from VB.NET"
            item.Quantity = 0

            ' StartTakeoff works on the active item, so ActiveItem must be set before that call.
            app.ActiveItem = item

            app.StartTakeoff()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "PlanSwift Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Clearing the reference in Finally releases this method's hold on the automation
            ' object whether or not an error occurred.
            app = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Performs the same steps as GetPlanswiftItem: a new Linear item under Job, made active,
    ''' takeoff started, and errors shown in a message box.
    ''' </summary>
    Public Sub StartPlanSwiftTakeoff()
        Dim app As PlanSwift9.PlanSwift = Nothing

        Try
            app = New PlanSwift9.PlanSwift

            ' Show PlanSwift UI
            app.Visible = True

            ' Get Job folder (recommended location for takeoffs)
            Dim jobFolder As PlanSwift9.IItem = app.GetItem(app.Root.FullPath & "\Job")
            If jobFolder Is Nothing Then
                Throw New Exception("No active PlanSwift job.")
            End If

            ' Create new Linear takeoff
            Dim item As PlanSwift9.Item = jobFolder.NewItem("Linear", "New Takeoff")
            item.Description = "Created from VB.NET"
            item.Quantity = 0

            ' Make it active
            app.ActiveItem = item

            ' Start takeoff
            app.StartTakeoff()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "PlanSwift Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            app = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Recursively walks a template tree and adds the GUID of each non-folder child whose IsItem is
    ''' true; folders are descended into but never added themselves. Unlike LoadTakeOffItems, it
    ''' does not look inside the children of non-folder items.
    ''' </summary>
    Public Sub LoadTemplateItems(ByVal ps As PlanSwift9.PlanSwift, ByVal itm As PlanSwift9.IItem, ByVal tlst As List(Of String))
        Dim isTakeoffFolder As Boolean
        For i = 0 To itm.ChildCount - 1
            Dim ditm As PlanSwift9.IItem = itm.Item(i)
            ' The type property separates folders from takeoff items, and the match against
            ' "Folder" is an exact string comparison.
            If ditm.GetProperty("type").ResultAsString = "Folder" Then
                Dim tmaPrjName As PlanSwift9.PropertyObject
                tmaPrjName = ditm.GetProperty("Name")
                Dim FolderPath As String = (ditm.FullPath().ToString & "\" & tmaPrjName.ToString)
                Dim psFolder As PlanSwift9.IItem = ps.GetItem(FolderPath)
                LoadTemplateItems(ps, ditm, tlst)
            Else
                ' IsItem falls back to False when the property is missing, so such children are
                ' left out.
                isTakeoffFolder = ditm.GetPropertyResultAsBoolean("IsItem", False)
                If isTakeoffFolder Then tlst.Add(ditm.GUID)
            End If

        Next
    End Sub
    ''' <summary>
    ''' Loads the named template under Storages\Local\Templates, gathers its item GUIDs and hands
    ''' them to LoadDigitizerItems, which appends rows to dt in the form that ImportType selects.
    ''' </summary>
    Public Sub ImportTemplateItemsFromPS(ps As PlanSwift9.PlanSwift, PsTemplate As String, ByRef dt As DataTable, ByVal ImportType As String)
        Call StartWaitForm("Prirolio", "Loading...")
        ' get items from planswift
        Dim itmTemplateName = ps.Root.FullPath() & "\Storages\Local\Templates\" & PsTemplate

        ' The template name is joined to the path exactly as given, so it must match the template
        ' folder name in PlanSwift.
        Dim itm As IItem = ps.GetItem(itmTemplateName)
        Dim tList As New List(Of String)
        LoadTemplateItems(ps, itm, tlst:=tList)

        LoadDigitizerItems(tList, ps, dt, ImportType)
        StopWaitForm()
    End Sub
    ''' <summary>
    ''' Can create a Count item named after the project row under psPath. It then writes the
    ''' PriroLio Id, Client No. and Notes properties and places them, plus any other PriroLio
    ''' properties already on the item, in the "PriroLio Items" group. dr must have PrjMaId and
    ''' PrjMaDe columns.
    ''' </summary>
    Public Sub NewPlanswiftProject(dr As DataRow, psItem As IItem, ps As PlanSwift9.PlanSwift, psPath As String, Optional ByVal newItem As Boolean = True)

        Dim PrjId As String = dr.Item("PrjMaId")
        Dim prjName As String = dr.Item("PrjMaDe")
        Dim psTypef As String = "Count"
        ' When newItem is True, the new item replaces psItem and psPath is extended with the
        ' project name, so the lookups below resolve against it. When newItem is False, the
        ' caller's psItem and psPath must already point at the same item.
        If newItem = True Then
            psItem = ps.NewItem(psPath, psTypef, prjName)
            psPath += "\" & prjName
        End If


        ' These three properties are written here and then fetched below without a Nothing check;
        ' the four later ones are checked because this method does not write them.
        psItem.SetPropertyFormula("PriroLio Id", PrjId)
        psItem.SetPropertyFormula("PriroLio Client No.", "")
        psItem.SetPropertyFormula("PriroLio Notes", "")


        ' Properties are fetched by path through the PlanSwift object rather than through psItem,
        ' so psPath has to name the item that the formulas above were written to.
        Dim prjId2 As PlanSwift9.PropertyObject = ps.GetProperty(psPath, "PriroLio Id")
        prjId2.Group = "PriroLio Items"
        Dim clnt_no As PlanSwift9.PropertyObject = ps.GetProperty(psPath, "PriroLio Client No.")
        With clnt_no
            ' IsInput makes Client No. and Notes editable by the user, while Id is only grouped.
            .IsInput = True
            .Group = "PriroLio Items"
        End With
        Dim psNotes As PlanSwift9.PropertyObject = ps.GetProperty(psPath, "PriroLio Notes")
        With psNotes
            .IsInput = True
            .Group = "PriroLio Items"
        End With

        ' Code, Type and UM are only handled if they already exist on the item; each one found is
        ' grouped and made an input.
        Dim psCode As PlanSwift9.PropertyObject = ps.GetProperty(psPath, "PriroLio Code")
        If psCode IsNot Nothing Then
            With psCode
                .IsInput = True
                .Group = "PriroLio Items"
            End With
        End If

        Dim psType As PlanSwift9.PropertyObject = ps.GetProperty(psPath, "PriroLio Type")
        If psType IsNot Nothing Then
            With psType
                .IsInput = True
                .Group = "PriroLio Items"
            End With
        End If

        Dim psUm As PlanSwift9.PropertyObject = ps.GetProperty(psPath, "PriroLio UM")
        If psUm IsNot Nothing Then
            With psUm
                .IsInput = True
                .Group = "PriroLio Items"
            End With
        End If

        ' Takeoff Rounding is grouped but, unlike the others, is not made an input.
        Dim psTRnd As PlanSwift9.PropertyObject = ps.GetProperty(psPath, "PriroLio Takeoff Rounding")
        If psTRnd IsNot Nothing Then
            With psTRnd
                .Group = "PriroLio Items"
            End With
        End If


    End Sub
    ''' <summary>
    ''' Puts whichever Prirolio properties already exist on psItem into the "Prirolio Items" group
    ''' and marks Dwg Note, Notes, Type and UM as inputs. It creates no properties, and missing ones
    ''' are skipped. The empty Catch swallows any error, so a failure here leaves earlier changes
    ''' applied and never stops the caller's loop.
    ''' </summary>
    Public Sub SyncPlanswiftPayItem(dr As DataRow, psItem As IItem, Optional ByVal newItem As Boolean = True)

        Try

            ' These names use the Prirolio spelling that AddToPlanswift_TemplatePayItems writes,
            ' and Dwg Note is grouped here instead of Client No.
            Dim prjId2 As PlanSwift9.PropertyObject = psItem.GetProperty("Prirolio Id")
            If IsNothing(prjId2) Then
            Else
                prjId2.Group = "Prirolio Items"
            End If
            Dim clnt_no As PlanSwift9.PropertyObject = psItem.GetProperty("Dwg Note")
            If IsNothing(clnt_no) Then
            Else
                With clnt_no
                    .IsInput = True
                    .Group = "Prirolio Items"
                End With

            End If

            Dim psNotes As PlanSwift9.PropertyObject = psItem.GetProperty("Prirolio Notes")
            If IsNothing(psNotes) Then
            Else
                With psNotes
                    .IsInput = True
                    .Group = "Prirolio Items"
                End With
            End If

            Dim psType As PlanSwift9.PropertyObject = psItem.GetProperty("Prirolio Type")
            If IsNothing(psType) Then
            Else
                With psType
                    .IsInput = True
                    .Group = "Prirolio Items"
                End With
            End If

            Dim psUm As PlanSwift9.PropertyObject = psItem.GetProperty("Prirolio UM")
            If IsNothing(psUm) Then
            Else
                With psUm
                    .IsInput = True
                    .Group = "Prirolio Items"
                End With

            End If
            Dim psTRnd As PlanSwift9.PropertyObject = psItem.GetProperty("Prirolio Takeoff Rounding")
            If IsNothing(psTRnd) Then
            Else
                With psTRnd
                    .Group = "Prirolio Items"
                End With
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Renames psItem to the row's Name column; nothing else on the item is changed.
    ''' </summary>
    Public Sub UpdatePlanswiftItem(dr As DataRow, psItem As IItem)
        Dim prjName As String

        prjName = dr.Item("Name")

        psItem.Name = prjName


    End Sub
    ''' <summary>
    ''' Recursively collects, depth first, the GUID of each non-folder item whose IsItem is true. It
    ''' also descends into non-folder items that have children, so nested takeoff items are found,
    ''' and a parent is listed before its children.
    ''' </summary>
    Public Sub LoadTakeOffItems(ByVal itm As PlanSwift9.IItem, ByVal tlst As List(Of String))
        Dim isCountItem As Boolean
        For i = 0 To itm.ChildCount - 1
            Dim ditm As PlanSwift9.IItem = itm.Item(i)
            If ditm.GetProperty("type").ResultAsString = "Folder" Then
                LoadTakeOffItems(ditm, tlst)
            Else
                ' A missing IsItem reads as False, so that item is not listed, but its children
                ' are still walked.
                isCountItem = ditm.GetPropertyResultAsBoolean("IsItem", False)
                If isCountItem Then tlst.Add(ditm.GUID)
                If ditm.ChildCount > 0 Then
                    LoadTakeOffItems(ditm, tlst)
                End If
            End If

        Next
    End Sub
    ''' <summary>
    ''' Resolves each GUID in tlst to its PlanSwift item and passes on only area, linear, segment or
    ''' count items. ItemToMySql then appends rows to dt, so the caller's table is filled in place.
    ''' </summary>
    Public Sub LoadDigitizerItems(ByVal tlst As List(Of String), ByVal ps As PlanSwift9.PlanSwift, ByVal dt As DataTable, ByVal ImportType As String, Optional ByVal PayItemId As String = "")


        Dim rowidx As Integer = 1
        ' An exception from any item ends the loop with a message. Rows already added to dt stay,
        ' and later items are not read.
        Try
            For i = 0 To tlst.Count - 1
                Dim pitm As IItem
                Dim isCountItem As Boolean = False
                pitm = ps.GetItem(tlst(i))
                ' Any one of the four flags is enough for an item to be passed on; an item with
                ' none of them set is not imported.
                If pitm.GetPropertyResultAsBoolean("IsArea", False) Then isCountItem = True
                If pitm.GetPropertyResultAsBoolean("IsLinear", False) Then isCountItem = True
                If pitm.GetPropertyResultAsBoolean("IsSegment", False) Then isCountItem = True
                If pitm.GetPropertyResultAsBoolean("IsCount", False) Then isCountItem = True
                If isCountItem Then
                    rowidx += 1
                    ItemToMySql(pitm, rowidx, dt, ImportType, PayItemId)

                End If

            Next

        Catch ex As Exception
            XtraMessageBox.Show("Planswift could not load all takeoff items, " & ex.Message, "Planswift Import", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub
    ''' <summary>
    ''' Reads one item's quantity, unit and descriptive properties and makes sure its unit exists in
    ''' dtUm. It then adds at most one row to dt, shaped by ImportType: pay item rows, work item
    ''' rows, task or pay-row quantities filtered by PayItemId, or a template row of item
    ''' attributes. An ImportType not listed adds no row, but the unit may still have been added.
    ''' </summary>
    Public Sub ItemToMySql(aitm As IItem, ByVal rowidx As Integer, ByVal dt As DataTable, ByVal ImportType As String, Optional ByVal PayItemId As String = "")
        Dim ItmType As String = "Other"
        ' A missing Prirolio Type reads as empty and lands in the non-library branches below.
        ItmType = Trim(aitm.GetPropertyResultAsString("Prirolio Type", ""))
        ' Qty is parsed with the current culture first and, if that fails, with the invariant
        ' culture and any number style. If both fail, itemQty ends up 0, which the quantity-based
        ' cases below treat as nothing to import.
        Dim itmQty As String = aitm.GetPropertyResultAsString("Qty", "")
        Dim itemQty As Decimal
        If Decimal.TryParse(itmQty, itemQty) Then
            ' Success
        Else
            Decimal.TryParse(itmQty, System.Globalization.NumberStyles.Any, System.Globalization.CultureInfo.InvariantCulture, itemQty)
        End If

        ' The Qty unit text serves as the display name and, with spaces removed, as the unit key;
        ' InputType is placed in brackets in the description. For example, units "Sq Ft" with
        ' input type 3 give key "SqFt" and description "Sq Ft(3)".
        Dim umName As String = aitm.GetProperty("Qty").Units
        Dim umDesc As String = aitm.GetProperty("Qty").Units

        Dim umId As String = CStr(aitm.GetProperty("Qty").InputType)
        'Create Um if it doesn't exist
        Dim guidup As String = aitm.GUID
        Dim itmDe As String = aitm.Name
        Dim itmTyp As String = aitm.ItemType
        Dim itmDiv As String = aitm.GetPropertyResultAsString("Division", "")
        Dim itmSubdiv As String = aitm.GetPropertyResultAsString("SubDivision", "")
        Dim itmPhase As String = aitm.GetPropertyResultAsString("Phase", "")
        Dim itmCostCode As String = aitm.GetPropertyResultAsString("CostCode", "")
        Dim itmyLocation As String = aitm.GetPropertyResultAsString("Location", "")
        Dim itmyLoad As String = aitm.GetPropertyResultAsString("Load", "")
        Dim itmyFolder As String = aitm.GetPropertyResultAsString("Folder", "")
        Dim itmyFolderPath As String = aitm.GetPropertyResultAsString("Folder Path", "")
        Dim itmyQty As String = aitm.GetProperty("Qty").Formula
        Dim itmyPath As String = aitm.FullPath
        Dim itmyFo As String = aitm.GetProperty("Takeoff").Formula
        Dim itmyZone As String = aitm.GetPropertyResultAsString("Zone", "")

        ' After spaces are removed, keys longer than four characters keep only their first three,
        ' so "Cu Yds" becomes "CuYds" and then "CuY", while "Sq Ft" stays "SqFt".
        umDesc = umDesc.Replace(" ", "")
        If umDesc.Length > 4 Then
            umDesc = umDesc.Substring(0, 3)
        End If

        ' Rows.Find needs a primary key on dtUm. A new unit is added locally with type 0 before
        ' UpdateUm is called, so later items with the same key find it and skip this step.
        If IsNothing(dtUm.Rows.Find(umDesc)) Then
            Dim umDr = dtUm.NewRow
            umDr.Item("UmId") = umDesc
            umDr.Item("UmDesc") = umName & "(" & umId & ")"
            umDr.Item("UmTypeId") = 0
            Call ALVARIAValues(umDr, True)
            dtUm.Rows.Add(umDr)
            UpdateUm()
        Else

        End If

        ' Each quantity-based case returns early when the parsed quantity is 0, while Template
        ' always adds a row.
        Select Case ImportType
            Case "Pay Item"
                If itemQty = 0 Then Exit Sub
                ' Items tagged Pay Item become Cost DB rows carrying the library id, drawing note
                ' and location. Items with any other tag except Work Item become Non-Cost DB rows.
                ' Items tagged Work Item are skipped in this mode.
                If ItmType = "Pay Item" Then
                    If ImportType = ItmType Then
                        Dim nRow = dt.NewRow
                        Dim pitemComment As String = ""
                        pitemComment = aitm.GetPropertyResult("Dwg Note")
                        Dim itmLibId As String = aitm.GetPropertyResult("Prirolio Id")
                        nRow("CmoPayLibId") = itmLibId
                        ' The digits come from the item's own Takeoff Rounding value: 12.346 with
                        ' 2 gives 12.35, and with 0 gives 12. Decimal rounding goes to even at the
                        ' midpoint, so 12.5 with 0 gives 12.
                        Dim ritmDgts As Integer = aitm.GetPropertyResult("PriroLio Takeoff Rounding")
                        itemQty = Math.Round(itemQty, ritmDgts)
                        nRow("CmoPayQt") = itemQty
                        nRow("CmoPayUm") = umDesc
                        nRow("Location") = aitm.GetPropertyResultAsString("Location", "")
                        nRow("CmoPayCl") = pitemComment
                        nRow("CmoPayDe") = aitm.Name
                        nRow("ItemType") = "Cost DB Items"
                        dt.Rows.Add(nRow)
                    End If
                ElseIf ItmType = "Work Item" Then
                Else
                    Dim nRow = dt.NewRow
                    ' These rows read no library id or rounding setting, so the quantity is
                    ' rounded to whole units; for example, 7.6 becomes 8.
                    nRow("CmoPayQt") = Math.Round(itemQty, 0)
                    nRow("CmoPayUm") = umDesc
                    nRow("CmoPayDe") = aitm.Name
                    nRow("ItemType") = "Non-Cost DB Items"
                    dt.Rows.Add(nRow)

                End If
            Case "Work Item"
                If itemQty = 0 Then Exit Sub
                ' Both Work Item and Work Task tags map to Cost DB rows. The drawing note becomes
                ' the cost code, and the whole-number quantity set first is replaced by the value
                ' rounded to the item's own digits.
                If ItmType = "Work Item" OrElse ItmType = "Work Task" Then
                    Dim nRow = dt.NewRow()
                    nRow("CmoCosMaQ1") = Math.Round(itemQty, 0)
                    nRow("CmoCosMaQ1Um") = umDesc
                    nRow("Location") = aitm.GetPropertyResultAsString("Location", "")
                    nRow("CmoCosMaDe") = aitm.Name
                    Dim itmComment As String = ""
                    itmComment = aitm.GetPropertyResult("Dwg Note")
                    ' The result is converted to Integer, so a library id that is not numeric
                    ' throws. LoadDigitizerItems catches that and stops the import at this item.
                    Dim itmLibId As Integer = aitm.GetPropertyResult("Prirolio Id")
                    nRow("CmoCosLibId") = itmLibId
                    Dim itmDgts As Integer = aitm.GetPropertyResult("PriroLio Takeoff Rounding")
                    itemQty = Math.Round(itemQty, itmDgts)
                    nRow("CmoCosMaQ1") = itemQty
                    Dim itmCode As String = itmComment
                    nRow("CmoCosLibCostCode") = itmCode
                    nRow("ItemType") = "Cost DB Items"
                    dt.Rows.Add(nRow)
                ElseIf ItmType = "Pay Item" Then
                Else
                    ' Items tagged Pay Item are skipped in this mode. All other items still read
                    ' Prirolio Id, Client No. and rounding, take their cost code from Client No.,
                    ' and are labelled Non - Cost DB Items.
                    Dim nRow = dt.NewRow()
                    nRow("CmoCosMaQ1") = Math.Round(itemQty, 0)
                    nRow("CmoCosMaQ1Um") = umDesc
                    nRow("Location") = aitm.GetPropertyResultAsString("Location", "")
                    nRow("CmoCosMaDe") = aitm.Name
                    Dim itmLibId As Integer = aitm.GetPropertyResult("Prirolio Id")
                    nRow("CmoCosLibId") = itmLibId
                    Dim itmCode As String = aitm.GetPropertyResult("Prirolio Client No.")
                    Dim itmDgts As Integer = aitm.GetPropertyResult("PriroLio Takeoff Rounding")
                    itemQty = Math.Round(itemQty, itmDgts)
                    nRow("CmoCosMaQ1") = itemQty
                    nRow("CmoCosLibCostCode") = itmCode
                    nRow("ItemType") = "Non - Cost DB Items"
                    dt.Rows.Add(nRow)
                End If
            ' The task and row modes keep only items linked to the given pay item through
            ' Prirolio_CmoPayId. They write just the whole-number quantity plus the linked cost
            ' item id or pay item id.
            Case "Pay Item Tasks"
                If itemQty = 0 Then Exit Sub
                Dim workTaskId = aitm.GetPropertyResultAsString("Prirolio_CmoPayId", "")
                ' With the default empty PayItemId, items that lack the Prirolio_CmoPayId property
                ' also match, because the lookup falls back to an empty string.
                If workTaskId = PayItemId Then
                    Dim itemQCmoCosMaId = aitm.GetPropertyResultAsString("Prirolio_CmoCosMaId", "")
                    Dim nRow = dt.NewRow()
                    nRow("CmoCosMaQ1") = Math.Round(itemQty, 0)
                    nRow("CmoCosMaId") = itemQCmoCosMaId
                    dt.Rows.Add(nRow)
                End If
            Case "Pay Item Row"
                If itemQty = 0 Then Exit Sub
                Dim workTaskId = aitm.GetPropertyResultAsString("Prirolio_CmoPayId", "")
                If workTaskId = PayItemId Then
                    Dim nRow = dt.NewRow()
                    nRow("CmoPayQt") = Math.Round(itemQty, 0)
                    nRow("CmoPayId") = workTaskId
                    dt.Rows.Add(nRow)
                End If
            ' Template rows copy item attributes and the raw Qty and Takeoff formulas rather than
            ' the evaluated quantity, so items with zero quantity are kept too.
            Case "Template"
                Dim nRow = dt.NewRow
                nRow("GUID") = guidup
                nRow("Name") = itmDe
                nRow("QtyUm") = umDesc
                nRow("Location") = itmyLocation
                nRow("Type") = itmTyp
                nRow("Description") = itmTyp
                nRow("QtyUm") = umDesc
                nRow("Division") = itmDiv
                nRow("SubDivision") = itmSubdiv
                nRow("Phase") = itmPhase
                nRow("CostCode") = itmCostCode
                nRow("TakeoffFormula") = itmyFo
                nRow("QtyFormula") = itmyQty
                nRow("Zone") = itmyZone
                nRow("ItemPath") = itmyPath
                dt.Rows.Add(nRow)

        End Select


    End Sub
    ''' <summary>
    ''' Opens a new connection with csPrirolio and returns True when worktask_group has a row with
    ''' this Id. ExecuteScalar returns Nothing when there is no row, which gives False. Connection
    ''' and query errors reach the caller.
    ''' </summary>
    Public Function WorkTaskGroupExists(ByVal id As Integer) As Boolean
        Using conn As New MySqlConnection(csPrirolio)
            conn.Open()
            Using cmd As New MySqlCommand("
        SELECT 1
        FROM worktask_group
        WHERE Id = @Id
        LIMIT 1;", conn)
                ' The id is sent as a command parameter rather than being joined into the SQL
                ' text.
                cmd.Parameters.AddWithValue("@Id", id)
                Dim result As Object = cmd.ExecuteScalar()
                Return result IsNot Nothing
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Opens the takeoff import dialog set for a PlanSwift template import, waits for it modally
    ''' and disposes it once it closes. The Height and Width set before maximizing are the size the
    ''' window takes if the user restores it.
    ''' </summary>
    Public Sub ImportTemplatePlanswift()
        Call StartWaitForm("Prirolio", "Loading...")
        Dim f As New diaTakeoffImport
        f.ImportFrom = "Planswift"
        f.mainForm = mainForm
        f.importType = "Template"

        f.Height = 800
        f.Width = 1000

        f.WindowState = FormWindowState.Maximized
        StopWaitForm()

        f.ShowDialog()
        f.Dispose()

    End Sub
    ''' <summary>
    ''' Writes the pay item or work task library into PlanSwift: a company folder under the
    ''' configured storage's Templates, one subfolder per trade, and one item per library row.
    ''' Existing folders and items are reused by name. Input checks exit early with a message, while
    ''' problems with single rows are collected and listed at the end.
    ''' </summary>
    Public Sub AddToPlanswift_TemplatePayItems(ByVal TemplateId As Integer, ByVal ItemType As String)
        Call StartWaitForm("Prirolio", "Loading...")

        Try
            ' Every early exit inside this Try still passes through Finally, so the wait form
            ' opened above is closed.
            If TemplateId <= 0 Then
                XtraMessageBox.Show("A valid template must be selected before syncing with Planswift.", "Planswift Sync", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' A Nothing ItemType becomes empty and falls to the unsupported branch; only "Pay
            ' Item" and "Work Task", in exactly that case, are accepted.
            Dim ItemTypeX As String = (If(ItemType, String.Empty)).Trim()
            ' Leading and trailing backslashes are trimmed so the storage name joins cleanly; for
            ' example, "\Local\" becomes "Local" and the path becomes "\Storages\Local".
            Dim PsStorage As String = Convert.ToString(GetInstanceSetting("PlanswiftStorage")).Trim("\"c)
            If String.IsNullOrWhiteSpace(PsStorage) Then
                XtraMessageBox.Show("Planswift storage is not configured. Set the PlanswiftStorage instance setting and try again.", "Planswift Sync", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            If String.IsNullOrWhiteSpace(curCompanyName) Then
                XtraMessageBox.Show("Company name is not available. Select a company and try again.", "Planswift Sync", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim psStoragePath As String = "\Storages\" & PsStorage

            Dim app As PlanSwift9.PlanSwift = New PlanSwift9.PlanSwift
            If app.Root() Is Nothing Then
                XtraMessageBox.Show("Planswift root could not be loaded. Open Planswift and try again.", "Planswift Sync", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim TakeoffPath As String = app.Root.FullPath() & psStoragePath & "\Templates"
            ' The folder name is "Prirolio-" plus the current company name, passed through
            ' RemoveSpecialCharactersPlanswift, so each company gets its own template folder. The
            ' folder is created when GetItem returns Nothing.
            Dim prjtFolderName As String = RemoveSpecialCharactersPlanswift("Prirolio-" & curCompanyName)
            Dim tem1 As PlanSwift9.IItem
            tem1 = app.GetItem(TakeoffPath & "\" & prjtFolderName)
            If tem1 Is Nothing Then tem1 = app.NewItem(TakeoffPath, "Folder", prjtFolderName)

            If tem1 Is Nothing Then
                XtraMessageBox.Show("Could not create or find the Prirolio template folder in Planswift.", "Planswift Sync", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim itemsToSync As DataTable = Nothing
            Dim psTypeLabel As String = String.Empty
            Dim rightDescText As String = String.Empty
            Dim rightTradeId As String = String.Empty
            Dim rightUm As String = String.Empty
            Dim rightPayItemLibId As String = String.Empty
            Dim rightCode As String = String.Empty

            ' Each branch maps the source table's column names to the roles used in the loop and
            ' sets the Type label written to PlanSwift. A Work Task sync is labelled "Work Item",
            ' one of the tags that ItemToMySql recognizes in Work Item imports.
            Select Case ItemTypeX
                Case "Pay Item"
                    If clsEstLibCostModel Is Nothing OrElse clsEstLibCostModel.DT_CmoPayMa Is Nothing Then
                        XtraMessageBox.Show("Pay item library is not loaded. Open the template library and try again.", "Planswift Sync", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                    psTypeLabel = "Pay Item"
                    rightDescText = "GroupDescription"
                    rightTradeId = "TradeId"
                    rightUm = "Um"
                    rightPayItemLibId = "Id"
                    rightCode = "Code"
                    ' Sorting the default view and copying it with ToTable gives a sorted
                    ' snapshot, so items are created in description order; the sort also stays set
                    ' on the shared table's view.
                    clsEstLibCostModel.DT_CmoPayMa.DefaultView.Sort = "CmoPayDe ASC"
                    itemsToSync = clsEstLibCostModel.DT_CmoPayMa.DefaultView.ToTable()
                Case "Work Task"
                    If dtCostItemLibrary Is Nothing Then
                        XtraMessageBox.Show("Work task library is not loaded. Open the work task library and try again.", "Planswift Sync", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                    psTypeLabel = "Work Item"
                    rightDescText = "CmoCosLibDe"
                    rightTradeId = "CmoCosLIbTde"
                    rightUm = "CmoCosLibUm"
                    rightPayItemLibId = "CmoCosLibId"
                    rightCode = "CmoCosLibCc"
                    ' Only library rows flagged TakeoffItem = 1 are synced. Clone copies the
                    ' schema without rows, and ImportRow adds each match in CmoCosLibDe order.
                    Dim filteredRows = dtCostItemLibrary.Select("[TakeoffItem]=1", "CmoCosLibDe ASC")
                    itemsToSync = dtCostItemLibrary.Clone()
                    For Each row In filteredRows
                        itemsToSync.ImportRow(row)
                    Next
                Case Else
                    XtraMessageBox.Show("Unsupported Planswift item type: " & ItemTypeX, "Planswift Sync", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
            End Select

            If itemsToSync Is Nothing OrElse itemsToSync.Rows.Count = 0 Then
                XtraMessageBox.Show("No " & ItemTypeX & " records were found to sync with Planswift.", "Planswift Sync", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' All five mapped columns must exist before any item is written, so a schema mismatch
            ' stops the sync before anything changes in PlanSwift.
            Dim requiredColumns As String() = New String() {rightDescText, rightTradeId, rightUm, rightPayItemLibId, rightCode}
            For Each requiredColumn In requiredColumns
                If Not itemsToSync.Columns.Contains(requiredColumn) Then
                    XtraMessageBox.Show("The " & ItemTypeX & " library is missing the required field: " & requiredColumn, "Planswift Sync", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            Next

            Dim PrjtGuid As String = tem1.FullPath()
            Dim PrjtPath As PlanSwift9.IItem = app.GetItem(PrjtGuid)
            If PrjtPath Is Nothing Then
                XtraMessageBox.Show("Could not load the Prirolio template folder in Planswift.", "Planswift Sync", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim skippedItems As New List(Of String)

            For Each dr As DataRow In itemsToSync.Rows
                Dim currentDescription As String = String.Empty

                ' Each row runs in its own Try, so a failing row is recorded in skippedItems and
                ' the loop moves on to the next one.
                Try
                    currentDescription = Convert.ToString(dr.Item(rightDescText)).Trim()
                    If String.IsNullOrWhiteSpace(currentDescription) Then
                        skippedItems.Add("item with missing description")
                        Continue For
                    End If

                    ' A row without a trade, or whose trade id has no match in dtTrades, is
                    ' skipped because the trade decides which folder the item goes in.
                    If IsDBNull(dr.Item(rightTradeId)) Then
                        skippedItems.Add(currentDescription & " (missing trade)")
                        Continue For
                    End If

                    Dim tradeRow = dtTrades.Rows.Find(dr.Item(rightTradeId))
                    If tradeRow Is Nothing Then
                        skippedItems.Add(currentDescription & " (trade not found)")
                        Continue For
                    End If

                    Dim tradeCode As String = Convert.ToString(tradeRow("TdeCode")).Trim()
                    ' The folder name is the trade code and description joined by a space, for
                    ' example "03 Concrete" before cleaning. A newly created folder gets a
                    ' Prirolio Trade property holding the code; an existing folder is left as it
                    ' is.
                    Dim tradeFolderName As String = RemoveSpecialCharactersPlanswift(Trim(tradeCode & " " & Convert.ToString(tradeRow("TdeDesc"))))
                    Dim tradeFolder As PlanSwift9.IItem = PrjtPath.GetItem(PrjtPath.FullPath() & "\" & tradeFolderName)
                    If tradeFolder Is Nothing Then
                        tradeFolder = PrjtPath.NewItem("Folder", tradeFolderName)
                        tradeFolder.SetPropertyFormula("Prirolio Trade", tradeCode)
                    End If

                    If tradeFolder Is Nothing Then
                        skippedItems.Add(currentDescription & " (trade folder could not be created)")
                        Continue For
                    End If

                    ' The cleaned description becomes the item name, and an item with that name
                    ' under the trade folder is reused rather than created again.
                    currentDescription = RemoveSpecialCharactersPlanswift(currentDescription)
                    If String.IsNullOrWhiteSpace(currentDescription) Then
                        skippedItems.Add("item with invalid Planswift description")
                        Continue For
                    End If

                    Dim PrjtItem As PlanSwift9.IItem = tradeFolder.GetItem(tradeFolder.FullPath() & "\" & currentDescription)
                    Dim psPayItemLibId As String = Convert.ToString(dr.Item(rightPayItemLibId))
                    Dim psCode As String = String.Empty
                    If Not IsDBNull(dr.Item(rightCode)) Then psCode = Convert.ToString(dr.Item(rightCode))
                    Dim psUm As String = Convert.ToString(dr.Item(rightUm)).Trim()
                    ' The defaults give a Count item whose Qty formula is [Takeoff]. A matching
                    ' dtUm row can override the item type with UmPsType and the formula with
                    ' UmPsConversion, but only when those fields are not blank.
                    Dim psFormula As String = "[Takeoff]"
                    Dim psItemType As String = "Count"
                    Dim PsUmRow As DataRow = Nothing
                    If Not String.IsNullOrWhiteSpace(psUm) Then PsUmRow = dtUm.Rows.Find(psUm)
                    If Not PsUmRow Is Nothing Then
                        If Not IsDBNull(PsUmRow("UmPsType")) AndAlso Not String.IsNullOrWhiteSpace(Convert.ToString(PsUmRow("UmPsType"))) Then
                            psItemType = Convert.ToString(PsUmRow("UmPsType"))
                        End If
                        If Not IsDBNull(PsUmRow("UmPsConversion")) AndAlso Not String.IsNullOrWhiteSpace(Convert.ToString(PsUmRow("UmPsConversion"))) Then
                            psFormula = Convert.ToString(PsUmRow("UmPsConversion"))
                        End If
                    End If

                    ' The item type only applies to new items; a reused item keeps its type but
                    ' has its properties and Qty formula rewritten below.
                    If PrjtItem Is Nothing Then
                        PrjtItem = tradeFolder.NewItem(psItemType, currentDescription)
                    End If

                    If PrjtItem Is Nothing Then
                        skippedItems.Add(currentDescription & " (Planswift item could not be created)")
                        Continue For
                    End If

                    ' On a reused item these writes replace any Client No. and Notes already
                    ' entered and reset rounding to 0. They also record the library id and Type
                    ' label that ItemToMySql reads on import.
                    PrjtItem.SetPropertyFormula("Prirolio Id", psPayItemLibId)
                    PrjtItem.SetPropertyFormula("Prirolio Client No.", "")
                    PrjtItem.SetPropertyFormula("Prirolio Notes", "")
                    PrjtItem.SetPropertyFormula("Prirolio Code", psCode)
                    PrjtItem.SetPropertyFormula("Prirolio Type", psTypeLabel)
                    PrjtItem.SetPropertyFormula("Prirolio UM", psUm)
                    PrjtItem.SetPropertyFormula("Prirolio Takeoff Rounding", CStr(0))

                    ' Qty gets the chosen formula and uses the library unit as its input units.
                    Dim qtyProp As PlanSwift9.PropertyObject = PrjtItem.GetProperty("Qty")
                    If Not qtyProp Is Nothing Then
                        qtyProp.Formula = psFormula
                        qtyProp.InputUnits = psUm
                    End If

                    ' Grouping is done last because SyncPlanswiftPayItem only handles properties
                    ' that already exist on the item.
                    Call SyncPlanswiftPayItem(dr, PrjtItem, True)
                Catch ex As Exception
                    skippedItems.Add((If(String.IsNullOrWhiteSpace(currentDescription), "unknown item", currentDescription)) & " (" & ex.Message & ")")
                End Try
            Next

            ' At most 20 skipped entries are listed, followed by a count of the rest; for example,
            ' 27 skips show 20 lines and "...and 7 more.".
            If skippedItems.Count > 0 Then
                XtraMessageBox.Show("Planswift sync completed with skipped items:" & Environment.NewLine & String.Join(Environment.NewLine, skippedItems.Take(20)) & If(skippedItems.Count > 20, Environment.NewLine & "...and " & (skippedItems.Count - 20).ToString() & " more.", String.Empty), "Planswift Sync", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        Catch ex As Exception
            ' Failures outside the per-row Try, including creating the PlanSwift object, end the
            ' whole sync with this message.
            XtraMessageBox.Show("Could not sync with Planswift, " & ex.Message & "  make sure application is open and try again.", "Planswift Sync", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            StopWaitForm()
        End Try

    End Sub

End Module
