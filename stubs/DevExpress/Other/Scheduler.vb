' Stand-in for DevExpress (DevExpress.XtraScheduler): only what the project's files use.
' SchedulerControl lists the appointments of its storage (mapped from the DataSource) in an editable grid;
' a user's change to an appointment raises the storage's AppointmentsChanged.
Imports System.ComponentModel

Namespace DevExpress.XtraScheduler
    Public Enum SchedulerViewType
        Day
        Timeline
    End Enum
    Public Enum SchedulerGroupType
        None
        [Date]
    End Enum

    Public Class TimeRuler
    End Class
    Public Class TimeOfDayInterval
        Public Property Start As TimeSpan
        Public Property [End] As TimeSpan = TimeSpan.FromDays(1)
    End Class
    Public Class SchedulerViewBase
        Public Property Enabled As Boolean = True
        Public ReadOnly Property TimeRulers As New List(Of TimeRuler)
        Public Property ShowWorkTimeOnly As Boolean
        Public ReadOnly Property WorkTime As New TimeOfDayInterval
        Public Property UseOptimizedScrolling As Boolean
    End Class
    Public Class SchedulerViewRepository
        Public ReadOnly Property DayView As New SchedulerViewBase
        Public ReadOnly Property WorkWeekView As New SchedulerViewBase
        Public ReadOnly Property FullWeekView As New SchedulerViewBase
        Public ReadOnly Property YearView As New SchedulerViewBase
    End Class

    Public Class PersistentObjectsEventArgs
        Inherits EventArgs
        Public ReadOnly Property Objects As IList
        Public Sub New(objects As IList)
            Me.Objects = objects
        End Sub
    End Class
    Public Delegate Sub PersistentObjectsEventHandler(sender As Object, e As PersistentObjectsEventArgs)

    ''' <summary>Field names of the data source; setting one tells the storage to re-bind its controls.</summary>
    Public Class MappingsBase
        Friend Changed As Action
        Private ReadOnly map As New Dictionary(Of String, String)
        Protected Function GetMap(key As String) As String
            Dim v As String = Nothing
            map.TryGetValue(key, v)
            Return v
        End Function
        Protected Sub SetMap(key As String, value As String)
            map(key) = value
            Changed?.Invoke()
        End Sub
    End Class
    Public Class AppointmentMappings
        Inherits MappingsBase
        Public Property Start As String
            Get
                Return GetMap("Start")
            End Get
            Set(value As String)
                SetMap("Start", value)
            End Set
        End Property
        Public Property [End] As String
            Get
                Return GetMap("End")
            End Get
            Set(value As String)
                SetMap("End", value)
            End Set
        End Property
        Public Property Subject As String
            Get
                Return GetMap("Subject")
            End Get
            Set(value As String)
                SetMap("Subject", value)
            End Set
        End Property
        Public Property Description As String
            Get
                Return GetMap("Description")
            End Get
            Set(value As String)
                SetMap("Description", value)
            End Set
        End Property
        Public Property ResourceId As String
            Get
                Return GetMap("ResourceId")
            End Get
            Set(value As String)
                SetMap("ResourceId", value)
            End Set
        End Property
    End Class
    Public Class ResourceMappings
        Inherits MappingsBase
        Public Property Id As String
            Get
                Return GetMap("Id")
            End Get
            Set(value As String)
                SetMap("Id", value)
            End Set
        End Property
        Public Property Caption As String
            Get
                Return GetMap("Caption")
            End Get
            Set(value As String)
                SetMap("Caption", value)
            End Set
        End Property
    End Class

    Public Class AppointmentLabel
        Public Property Id As Object
        Public Property DisplayName As String
        Public Property MenuCaption As String
        Public Property Color As Color
    End Class
    Public Class AppointmentLabelCollection
        Inherits List(Of AppointmentLabel)
        Public Function CreateNewLabel(id As Object, displayName As String, menuCaption As String, color As Color) As AppointmentLabel
            Dim l As New AppointmentLabel With {.Id = id, .DisplayName = displayName, .MenuCaption = menuCaption, .Color = color}
            Add(l)
            Return l
        End Function
    End Class

    Public Class PersistentObjectStorage(Of TMappings As {MappingsBase, New})
        Private _dataSource As Object
        Friend Changed As Action
        Public ReadOnly Property Mappings As New TMappings
        Friend Sub New()
            Mappings.Changed = Sub() Changed?.Invoke()
        End Sub
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Changed?.Invoke()
            End Set
        End Property
    End Class
    Public Class AppointmentStorage
        Inherits PersistentObjectStorage(Of AppointmentMappings)
        Public ReadOnly Property Labels As New AppointmentLabelCollection
    End Class
    Public Class ResourceStorage
        Inherits PersistentObjectStorage(Of ResourceMappings)
    End Class
    Public Class AppointmentDependencyStorage
        Public Property AutoReload As Boolean
    End Class

    Public Class SchedulerDataStorage
        Inherits Component
        Implements ISupportInitialize
        Public Event AppointmentsChanged As PersistentObjectsEventHandler
        Public ReadOnly Property Appointments As New AppointmentStorage
        Public ReadOnly Property Resources As New ResourceStorage
        Public ReadOnly Property AppointmentDependencies As New AppointmentDependencyStorage
        Friend Changed As Action
        Public Sub New()
            Appointments.Changed = Sub() Changed?.Invoke()
            Resources.Changed = Sub() Changed?.Invoke()
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub
        Friend Sub RaiseAppointmentsChanged(objects As IList)
            RaiseEvent AppointmentsChanged(Me, New PersistentObjectsEventArgs(objects))
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the DevExpress SchedulerControl, which draws appointments on a calendar in day, week,
    ''' month or timeline views, this stub is a plain grid with one row per appointment.
    ''' ActiveViewType, GroupType, Start and Views are only kept and change nothing on screen.
    ''' </summary>
    Public Class SchedulerControl
        Inherits DataGridView
        Private _storage As SchedulerDataStorage
        Public Sub New()
            AutoGenerateColumns = False
            AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End Sub
        Public Property ActiveViewType As SchedulerViewType
        Public Property GroupType As SchedulerGroupType
        Public Property MenuManager As Object
        Public Property Start As Date
        Public ReadOnly Property Views As New SchedulerViewRepository
        Public Property DataStorage As SchedulerDataStorage
            Get
                Return _storage
            End Get
            Set(value As SchedulerDataStorage)
                _storage = value
                If value IsNot Nothing Then value.Changed = AddressOf Rebind
                Rebind()
            End Set
        End Property

        Private Sub Rebind()
            Columns.Clear()
            Dim a = _storage?.Appointments
            ' Only a DataTable data source is shown here. A BindingSource, a list or any other
            ' object leaves the grid without rows, while the real storage binds any list source.
            Dim t = TryCast(a?.DataSource, DataTable)
            If t Is Nothing Then
                DataSource = Nothing
                Return
            End If
            Dim m = a.Mappings
            For Each f In {({m.Start, "Start"}), ({m.End, "End"}), ({m.Subject, "Subject"}), ({m.Description, "Description"})}
                If Not String.IsNullOrEmpty(f(0)) AndAlso t.Columns.Contains(f(0)) Then Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = f(0), .HeaderText = f(1)})
            Next
            Dim r = _storage.Resources
            If Not String.IsNullOrEmpty(m.ResourceId) AndAlso t.Columns.Contains(m.ResourceId) Then
                If r.DataSource IsNot Nothing AndAlso Not String.IsNullOrEmpty(r.Mappings.Id) Then
                    Columns.Add(New DataGridViewComboBoxColumn With {.DataPropertyName = m.ResourceId, .HeaderText = "Resource", .DataSource = r.DataSource,
                        .ValueMember = r.Mappings.Id, .DisplayMember = If(r.Mappings.Caption, r.Mappings.Id), .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing})
                Else
                    Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = m.ResourceId, .HeaderText = "Resource"})
                End If
            End If
            DataSource = t
        End Sub

        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            ' A resource id missing from the resource list shows blank instead of an error box.
            e.ThrowException = False
        End Sub

        ''' <summary>
        ''' AppointmentsChanged is raised here only for a committed grid cell edit, one row at a
        ''' time. Rows added, deleted or changed in the DataTable by code raise nothing, whereas the
        ''' real storage raises it whenever an appointment it holds is changed.
        ''' </summary>
        Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            If e.RowIndex < 0 OrElse e.RowIndex >= Rows.Count OrElse _storage Is Nothing Then Return
            Dim drv = TryCast(Rows(e.RowIndex).DataBoundItem, DataRowView)
            If drv Is Nothing Then Return
            drv.EndEdit()
            If drv.Row.RowState = DataRowState.Modified OrElse drv.Row.RowState = DataRowState.Added Then _storage.RaiseAppointmentsChanged(New Object() {drv.Row})
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraScheduler.UI
    Public Class SchedulerBarController
        Inherits DevExpress.DashboardWin.Bars.CommandBarController
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
    End Class
    Public Class RepositoryItemDuration
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Public Property ShowEmptyItem As Boolean
    End Class
End Namespace
