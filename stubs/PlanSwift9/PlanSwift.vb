' Stand-in for PlanSwift 9 (the takeoff program the project drives through its automation library).
' The "running PlanSwift" is an item tree held in memory, filled once from the XML file named by the
' environment variable PRIROLIO_PLANSWIFT (default ~/.prirolio/planswift.xml):
'   <PlanSwift><Item Name="1001" Type="Job"><Item Name="Takeoff" Type="Folder">
'     <Item Name="Curb" Type="Linear"><Property Name="Qty" Formula="120" Units="LF" /></Item> ...
' A child of Type "Job" also answers to the path segment "Job" (the open job). Item and property names are compared
' without regard to case. Without the file, PlanSwift is "not running": New PlanSwift throws.
Imports System.IO
Imports System.Xml.Linq

Namespace PlanSwift9
    Public Class PlanSwift
        Private Shared tree As Item
        Private Shared loadedFrom As String

        Public Sub New()
            Dim file = Environment.GetEnvironmentVariable("PRIROLIO_PLANSWIFT")
            If String.IsNullOrEmpty(file) Then file = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), ".prirolio", "planswift.xml")
            SyncLock GetType(PlanSwift)
                If tree Is Nothing OrElse loadedFrom <> file Then
                    If Not IO.File.Exists(file) Then Throw New InvalidOperationException("PlanSwift is not running.")
                    Dim root As New Item(Nothing, "Root", "")
                    For Each x In XDocument.Load(file).Root.Elements("Item")
                        Load(root, x)
                    Next
                    tree = root : loadedFrom = file
                End If
            End SyncLock
        End Sub

        Private Shared Sub Load(parent As Item, x As XElement)
            Dim itm = CType(parent.NewItem(CStr(x.Attribute("Type")), CStr(x.Attribute("Name"))), Item)
            If x.Attribute("GUID") IsNot Nothing Then itm.GUID = CStr(x.Attribute("GUID"))
            For Each p In x.Elements("Property")
                itm.SetPropertyFormula(CStr(p.Attribute("Name")), If(CStr(p.Attribute("Formula")), ""))
                itm.GetProperty(CStr(p.Attribute("Name"))).Units = If(CStr(p.Attribute("Units")), "")
                itm.GetProperty(CStr(p.Attribute("Name"))).InputType = If(CStr(p.Attribute("InputType")), "")
            Next
            For Each c In x.Elements("Item")
                Load(itm, c)
            Next
        End Sub

        Public ReadOnly Property Root As IItem
            Get
                Return tree
            End Get
        End Property

        Public Property Visible As Boolean
        Public Property ActiveItem As IItem
        Public Property TakeoffStarted As Boolean

        Public Sub StartTakeoff()
            TakeoffStarted = ActiveItem IsNot Nothing
        End Sub

        ' A path ("\Job\Takeoff") or the GUID of an item; Nothing when there is none.
        Public Function GetItem(pathOrGuid As String) As IItem
            Return tree.GetItem(pathOrGuid)
        End Function

        Public Function NewItem(parentPath As String, itemType As String, name As String) As IItem
            Dim parent = GetItem(parentPath)
            Return If(parent Is Nothing, Nothing, parent.NewItem(itemType, name))
        End Function

        Public Function NewItemEx(parentPath As String, itemType As String, name As String, flag As Boolean) As IItem
            Return NewItem(parentPath, itemType, name)
        End Function

        Public Function GetProperty(itemPath As String, propertyName As String) As PropertyObject
            Dim itm = GetItem(itemPath)
            Return If(itm Is Nothing, Nothing, itm.GetProperty(propertyName))
        End Function
    End Class

    Public Interface IItem
        ReadOnly Property FullPath As String
        Property Name As String
        ReadOnly Property ParentItem As IItem
        ReadOnly Property ChildCount As Integer
        ReadOnly Property Item(index As Integer) As IItem
        ReadOnly Property GUID As String
        ReadOnly Property ItemType As String
        Function GetItem(path As String) As IItem
        Function NewItem(itemType As String, name As String) As IItem
        Function GetProperty(name As String) As PropertyObject
        Function GetPropertyResult(name As String) As Object
        Function GetPropertyResultAsString(name As String, defaultValue As String) As String
        Function GetPropertyResultAsBoolean(name As String, defaultValue As Boolean) As Boolean
        Sub SetPropertyFormula(name As String, formula As Object)
        Sub DoRecord()
    End Interface

    Public Class Item
        Implements IItem
        Private ReadOnly children As New List(Of Item)
        Private ReadOnly props As New Dictionary(Of String, PropertyObject)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly parent As Item
        ''' <summary>
        ''' An item whose XML has no GUID attribute gets a fresh GUID each time a process loads the
        ''' file, so a GUID saved from an earlier run finds nothing; PlanSwift keeps each item's
        ''' GUID with its job.
        ''' </summary>
        Private guidValue As String = System.Guid.NewGuid().ToString("B").ToUpperInvariant()

        Friend Sub New(parent As Item, itemType As String, name As String)
            Me.parent = parent
            Me.ItemType = If(itemType, "")
            Me.Name = name
        End Sub

        Public Property Name As String Implements IItem.Name
        Public ReadOnly Property ItemType As String Implements IItem.ItemType

        Public Property GUID As String Implements IItem.GUID
            Get
                Return guidValue
            End Get
            Friend Set(value As String)
                guidValue = value
            End Set
        End Property

        Public ReadOnly Property FullPath As String Implements IItem.FullPath
            Get
                Return If(parent Is Nothing, "", parent.FullPath & "\" & Name)
            End Get
        End Property

        Public ReadOnly Property ParentItem As IItem Implements IItem.ParentItem
            Get
                Return parent
            End Get
        End Property

        Public ReadOnly Property ChildCount As Integer Implements IItem.ChildCount
            Get
                Return children.Count
            End Get
        End Property

        Public ReadOnly Property Item(index As Integer) As IItem Implements IItem.Item
            Get
                Return children(index)
            End Get
        End Property

        Public WriteOnly Property Description As String
            Set(value As String)
                SetPropertyFormula("Description", value)
            End Set
        End Property

        Public WriteOnly Property Quantity As Object
            Set(value As Object)
                SetPropertyFormula("Qty", value)
            End Set
        End Property

        Public Function GetItem(path As String) As IItem Implements IItem.GetItem
            If path Is Nothing Then Return Nothing
            If path.StartsWith("{") Then Return Find(Me, path)
            Dim cur As Item = Me
            For Each part In path.Split({"\"c}, StringSplitOptions.RemoveEmptyEntries)
                cur = cur.children.FirstOrDefault(Function(c) String.Equals(c.Name, part, StringComparison.OrdinalIgnoreCase) OrElse
                                                     (part.Equals("Job", StringComparison.OrdinalIgnoreCase) AndAlso c.ItemType.Equals("Job", StringComparison.OrdinalIgnoreCase)))
                If cur Is Nothing Then Return Nothing
            Next
            Return cur
        End Function

        Private Shared Function Find(itm As Item, id As String) As Item
            If String.Equals(itm.guidValue, id, StringComparison.OrdinalIgnoreCase) Then Return itm
            For Each c In itm.children
                Dim f = Find(c, id)
                If f IsNot Nothing Then Return f
            Next
            Return Nothing
        End Function

        Public Function NewItem(itemType As String, name As String) As IItem Implements IItem.NewItem
            Dim itm As New Item(Me, itemType, name)
            children.Add(itm)
            Return itm
        End Function

        ' The built-in properties follow from the item's type; the others are the ones set on it.
        Public Function GetProperty(name As String) As PropertyObject Implements IItem.GetProperty
            Dim p As PropertyObject = Nothing
            If props.TryGetValue(name, p) Then Return p
            Dim t = ItemType.ToLowerInvariant()
            Select Case name.ToLowerInvariant()
                Case "type" : Return New PropertyObject With {.Formula = ItemType}
                Case "name" : Return New PropertyObject With {.Formula = Me.Name}
                Case "isitem" : Return New PropertyObject With {.Formula = CStr(t <> "folder" AndAlso t <> "job" AndAlso t <> "")}
                Case "isarea" : Return New PropertyObject With {.Formula = CStr(t = "area")}
                Case "islinear" : Return New PropertyObject With {.Formula = CStr(t = "linear")}
                Case "issegment" : Return New PropertyObject With {.Formula = CStr(t = "segment")}
                Case "iscount" : Return New PropertyObject With {.Formula = CStr(t = "count")}
            End Select
            Return Nothing
        End Function

        Public Function GetPropertyResult(name As String) As Object Implements IItem.GetPropertyResult
            Dim p = GetProperty(name)
            ' The result is the formula's text as a String, such as "120" rather than a number,
            ' even where PlanSwift gives back a numeric result.
            Return If(p Is Nothing, Nothing, p.ResultAsString)
        End Function

        Public Function GetPropertyResultAsString(name As String, defaultValue As String) As String Implements IItem.GetPropertyResultAsString
            Dim p = GetProperty(name)
            Return If(p Is Nothing, defaultValue, p.ResultAsString)
        End Function

        Public Function GetPropertyResultAsBoolean(name As String, defaultValue As Boolean) As Boolean Implements IItem.GetPropertyResultAsBoolean
            Dim p = GetProperty(name)
            Dim b As Boolean
            If p Is Nothing Then Return defaultValue
            If Boolean.TryParse(p.ResultAsString, b) Then Return b
            Return If(p.ResultAsString = "1", True, If(p.ResultAsString = "0", False, defaultValue))
        End Function

        Public Sub SetPropertyFormula(name As String, formula As Object) Implements IItem.SetPropertyFormula
            Dim p As PropertyObject = Nothing
            If Not props.TryGetValue(name, p) Then
                p = New PropertyObject
                props(name) = p
            End If
            p.Formula = CStr(formula)
        End Sub

        Public Sub DoRecord() Implements IItem.DoRecord
        End Sub
    End Class

    Public Class PropertyObject
        Public Property Formula As String = ""
        Public Property Units As String = ""
        Public Property InputUnits As String = ""
        Public Property InputType As Object = ""
        Public Property Group As String = ""
        Public Property IsInput As Boolean
        Public Property UserLocked As Boolean

        ' Formulas are kept as given; a formula's result is its text.
        Public ReadOnly Property ResultAsString As String
            Get
                Return Formula
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return ResultAsString
        End Function
    End Class
End Namespace
