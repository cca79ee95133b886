' Builds or updates ribbon buttons so that the same call can be repeated without duplicating
' pages, groups, buttons, links or click handlers. The name-based overload finds or creates the
' page and group, then hands off to the object-based overload. That overload attaches any detached
' page or group, reuses a button by name or creates one, applies its properties and links it into
' the group. Lookups by name compare both Name and Text ignoring case, while attachment checks
' compare object identity.
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon

Public Module modRibbon
    ''' <summary>
    ''' Resolves the page and group by name; with createPageAndGroup set to False, a missing one
    ''' raises InvalidOperationException instead of being created.
    ''' </summary>
    Public Function CreateRibbonButton(ribbon As RibbonControl,
                                       pageName As String,
                                       pageGroupName As String,
                                       buttonName As String,
                                       caption As String,
                                       Optional itemClickHandler As ItemClickEventHandler = Nothing,
                                       Optional tag As Object = Nothing,
                                       Optional svgImage As SvgImage = Nothing,
                                       Optional image As Image = Nothing,
                                       Optional largeImage As Image = Nothing,
                                       Optional ribbonStyle As RibbonItemStyles = RibbonItemStyles.Large,
                                       Optional visibility As BarItemVisibility = BarItemVisibility.Always,
                                       Optional beginGroup As Boolean = False,
                                       Optional createPageAndGroup As Boolean = True) As BarButtonItem
        If ribbon Is Nothing Then Throw New ArgumentNullException(NameOf(ribbon))
        If String.IsNullOrWhiteSpace(pageName) Then Throw New ArgumentException("Ribbon page name is required.", NameOf(pageName))
        If String.IsNullOrWhiteSpace(pageGroupName) Then Throw New ArgumentException("Ribbon page group name is required.", NameOf(pageGroupName))

        ' A name matches either Name or Text ignoring case, so "home" finds a page captioned
        ' "Home".
        Dim page As RibbonPage = FindRibbonPage(ribbon, pageName)
        If page Is Nothing Then
            If Not createPageAndGroup Then Throw New InvalidOperationException($"Ribbon page '{pageName}' was not found.")
            ' New pages and groups use the given name for both Text and Name, so later lookups by
            ' either property find them.
            page = New RibbonPage(pageName) With {.Name = pageName}
            ribbon.Pages.Add(page)
        End If

        Dim pageGroup As RibbonPageGroup = FindRibbonPageGroup(page, pageGroupName)
        If pageGroup Is Nothing Then
            If Not createPageAndGroup Then Throw New InvalidOperationException($"Ribbon page group '{pageGroupName}' was not found.")
            pageGroup = New RibbonPageGroup(pageGroupName) With {.Name = pageGroupName}
            page.Groups.Add(pageGroup)
        End If

        Return CreateRibbonButton(ribbon,
                                  page,
                                  pageGroup,
                                  buttonName,
                                  caption,
                                  itemClickHandler,
                                  tag,
                                  svgImage,
                                  image,
                                  largeImage,
                                  ribbonStyle,
                                  visibility,
                                  beginGroup)
    End Function

    ''' <summary>
    ''' Accepts page and group objects that may not yet be attached; they are added to the ribbon
    ''' and page first, so callers can build them ahead of time.
    ''' </summary>
    Public Function CreateRibbonButton(ribbon As RibbonControl,
                                       page As RibbonPage,
                                       pageGroup As RibbonPageGroup,
                                       buttonName As String,
                                       caption As String,
                                       Optional itemClickHandler As ItemClickEventHandler = Nothing,
                                       Optional tag As Object = Nothing,
                                       Optional svgImage As SvgImage = Nothing,
                                       Optional image As Image = Nothing,
                                       Optional largeImage As Image = Nothing,
                                       Optional ribbonStyle As RibbonItemStyles = RibbonItemStyles.Large,
                                       Optional visibility As BarItemVisibility = BarItemVisibility.Always,
                                       Optional beginGroup As Boolean = False) As BarButtonItem
        If ribbon Is Nothing Then Throw New ArgumentNullException(NameOf(ribbon))
        If page Is Nothing Then Throw New ArgumentNullException(NameOf(page))
        If pageGroup Is Nothing Then Throw New ArgumentNullException(NameOf(pageGroup))
        If String.IsNullOrWhiteSpace(buttonName) Then Throw New ArgumentException("Button name is required.", NameOf(buttonName))

        ' Identity, not name, decides membership here, so a separate page object with the same
        ' name is still added.
        If Not ContainsRibbonPage(ribbon, page) Then
            ribbon.Pages.Add(page)
        End If

        If Not ContainsRibbonPageGroup(page, pageGroup) Then
            page.Groups.Add(pageGroup)
        End If

        ' An existing button with this name, compared ignoring case, is reused and reconfigured
        ' rather than duplicated.
        Dim button As BarButtonItem = FindBarButtonItem(ribbon, buttonName)
        If button Is Nothing Then
            button = ribbon.Items.CreateButton(caption)
            ' The new id comes from the ribbon's bar manager so that it does not collide with the
            ' ids of other items.
            button.Id = ribbon.Manager.GetNewItemId()
            button.Name = buttonName
        End If

        With button
            .Caption = caption
            .RibbonStyle = ribbonStyle
            .Visibility = visibility
            ' Tag is always overwritten, so a repeat call without a tag clears it, whereas the
            ' images below are only replaced when a non-null image is passed.
            .Tag = tag
            If svgImage IsNot Nothing Then .ImageOptions.SvgImage = svgImage
            If image IsNot Nothing Then .ImageOptions.Image = image
            If largeImage IsNot Nothing Then .ImageOptions.LargeImage = largeImage
        End With

        If itemClickHandler IsNot Nothing Then
            ' Removing first keeps this handler attached only once across repeated calls; handlers
            ' passed as different delegates in earlier calls stay attached.
            RemoveHandler button.ItemClick, itemClickHandler
            AddHandler button.ItemClick, itemClickHandler
        End If

        ' beginGroup only takes effect when the link is first created; a button already linked in
        ' this group keeps its existing link, though the same button may also be linked in other
        ' groups.
        If Not ContainsItemLink(pageGroup, button) Then
            pageGroup.ItemLinks.Add(button, beginGroup)
        End If

        Return button
    End Function

    Private Function FindRibbonPage(ribbon As RibbonControl, pageName As String) As RibbonPage
        For Each page As RibbonPage In ribbon.Pages
            ' Returns the first match in collection order, so if one page's Name and another
            ' page's Text both equal pageName, the earlier page wins.
            If String.Equals(page.Name, pageName, StringComparison.OrdinalIgnoreCase) OrElse
               String.Equals(page.Text, pageName, StringComparison.OrdinalIgnoreCase) Then Return page
        Next
        Return Nothing
    End Function

    Private Function FindRibbonPageGroup(page As RibbonPage, pageGroupName As String) As RibbonPageGroup
        For Each pageGroup As RibbonPageGroup In page.Groups
            If String.Equals(pageGroup.Name, pageGroupName, StringComparison.OrdinalIgnoreCase) OrElse
               String.Equals(pageGroup.Text, pageGroupName, StringComparison.OrdinalIgnoreCase) Then Return pageGroup
        Next
        Return Nothing
    End Function

    Private Function FindBarButtonItem(ribbon As RibbonControl, buttonName As String) As BarButtonItem
        For Each item As BarItem In ribbon.Items
            ' Only BarButtonItem entries are considered; other item types with the same name are
            ' skipped, so a new button can share a name with them.
            Dim button As BarButtonItem = TryCast(item, BarButtonItem)
            If button IsNot Nothing AndAlso String.Equals(button.Name, buttonName, StringComparison.OrdinalIgnoreCase) Then
                Return button
            End If
        Next
        Return Nothing
    End Function

    Private Function ContainsRibbonPage(ribbon As RibbonControl, page As RibbonPage) As Boolean
        For Each existingPage As RibbonPage In ribbon.Pages
            If Object.ReferenceEquals(existingPage, page) Then Return True
        Next
        Return False
    End Function

    Private Function ContainsRibbonPageGroup(page As RibbonPage, pageGroup As RibbonPageGroup) As Boolean
        For Each existingGroup As RibbonPageGroup In page.Groups
            If Object.ReferenceEquals(existingGroup, pageGroup) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Compares each link's item by reference, so a link to any other item is ignored even if the
    ''' captions match.
    ''' </summary>
    Private Function ContainsItemLink(pageGroup As RibbonPageGroup, button As BarButtonItem) As Boolean
        For Each itemLink As BarItemLink In pageGroup.ItemLinks
            If Object.ReferenceEquals(itemLink.Item, button) Then Return True
        Next
        Return False
    End Function
End Module
