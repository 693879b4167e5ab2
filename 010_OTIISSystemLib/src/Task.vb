''' <summary>A task-timer group of users and its price level (tblTaskTimerGroup).</summary>
Partial Public Class TaskTimerGroup
    Inherits OTIISObject

    Public Sub New(ByVal Row As OTIISDataSet.tblTaskTimerGroupRow)
        MyBase.New(Row)
    End Sub

    Friend Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Public ReadOnly Property GroupID() As Integer
        Get
            ' [Get] returns the stored value, which is converted to the property's type on return.
            Return [Get]("GroupID")
        End Get
    End Property

    Public Property Title() As String
        Get
            Return GetStr("Title")
        End Get
        Set(ByVal Value As String)
            [Set]("Title", Value)
        End Set
    End Property

    Public Property Description() As String
        Get
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property
End Class

''' <summary>
''' A task of the task timer (tblTaskRecord): time worked for a client on an item, counted in
''' units of TASKUNITMINUTES minutes while the timer runs, and billed at the item's unit charge.
''' </summary>
Partial Public Class Task
    Inherits OTIISObject

    Public Event UnitOrBillingAmt_Changed()

    Public Sub New(ByVal Row As DataRow)
        MyBase.New(Row)
    End Sub

    Friend Shared Function Create(ByVal User As User, ByVal Site As Site) As Task
        ' A new task is added to tblTaskRecord at once, paused and with every counter and amount
        ' at zero, so it does not run until Start is called.
        Dim r As DataRow = NewRow("tblTaskRecord")
        r("Username") = User.Username
        r("SiteID") = Site.SiteID
        r("DateCreated") = OTIISSystem.ServerTime
        r("Status") = TaskTimerStatus.Paused
        r("Closed") = False
        r("Selected") = False
        r("Duration") = 0
        r("Unit") = 0
        r("OriginalUnit") = 0
        r("UnitCharge") = 0D
        r("BillingAmt") = 0D
        r("Tax") = 0D
        ' Gives LastResumeTime a value from the start. Start overwrites it before any time is
        ' counted, because Pause only adds time while the status is Active.
        r("LastResumeTime") = r("DateCreated")
        r("Description") = String.Empty
        AddRow(r)
        Return New Task(r)
    End Function

    Public ReadOnly Property Username() As String
        Get
            Return GetStr("Username")
        End Get
    End Property

    Public ReadOnly Property ClientCode() As String
        Get
            Return GetStr("ClientCode")
        End Get
    End Property

    Public ReadOnly Property SubclientCode() As String
        Get
            Return GetStr("SubClientCode")
        End Get
    End Property

    Public ReadOnly Property ItemCode() As String
        Get
            Return GetStr("ItemCode")
        End Get
    End Property

    Public ReadOnly Property Closed() As Boolean
        Get
            ' Read only here; nothing in this class sets Closed.
            Return [Get]("Closed")
        End Get
    End Property

    Public Property Selected() As Boolean
        Get
            Return [Get]("Selected")
        End Get
        Set(ByVal Value As Boolean)
            [Set]("Selected", Value)
        End Set
    End Property

    Public Property Status() As TaskTimerStatus
        Get
            Return [Get]("Status")
        End Get
        Set(ByVal Value As TaskTimerStatus)
            [Set]("Status", Value)
        End Set
    End Property

    Public ReadOnly Property OriginalUnit() As Integer
        Get
            Return [Get]("OriginalUnit")
        End Get
    End Property

    Public ReadOnly Property BillingAmt() As Decimal
        Get
            Return [Get]("BillingAmt")
        End Get
    End Property

    Public Property Description() As String
        Get
            Return GetStr("Description")
        End Get
        Set(ByVal Value As String)
            [Set]("Description", Value)
        End Set
    End Property

    Public Property TransDate() As Date
        Get
            ' TransDate is stored in DateCreated. It is also the day whose tax rate
            ' UpdateBillingAmt uses. Changing TransDate alone does not recompute Tax; that happens
            ' only when Unit or UnitCharge is set again.
            Return [Get]("DateCreated")
        End Get
        Set(ByVal Value As Date)
            [Set]("DateCreated", Value)
        End Set
    End Property

    Public Property Unit() As Integer
        Get
            Return [Get]("Unit")
        End Get
        Set(ByVal Value As Integer)
            [Set]("Unit", Value)
            ' Every change of Unit recomputes BillingAmt and Tax and raises
            ' UnitOrBillingAmt_Changed.
            UpdateBillingAmt()
        End Set
    End Property

    Public Property UnitCharge() As Decimal
        Get
            Return [Get]("UnitCharge")
        End Get
        Set(ByVal Value As Decimal)
            [Set]("UnitCharge", Value)
            UpdateBillingAmt()
        End Set
    End Property

    Private Sub UpdateBillingAmt()
        ' For example, 3 units at a UnitCharge of 25.00 give a BillingAmt of 75.00. An item tax
        ' rate of 7 on the task's date then gives a Tax of 75.00 × 7 / 100 = 5.25.
        [Set]("BillingAmt", Unit * UnitCharge)
        ' The item's rate is treated as a percentage, hence the division by 100. A task with no
        ' item gets a Tax of 0.
        [Set]("Tax", If(Item Is Nothing, 0D, CDec([Get]("BillingAmt")) * Item.TaxRate(TransDate) / 100D))
        RaiseEvent UnitOrBillingAmt_Changed()
    End Sub

    Public Property Client() As Client
        Get
            If _Row.IsNull("ClientID") Then Return Nothing
            Return Client.Find(_Row("ClientID"))
        End Get
        Set(ByVal Value As Client)
            ' ClientID and ClientCode are always set or cleared together, so the stored code
            ' matches the linked client.
            If Value Is Nothing Then
                [Set]("ClientID", Nothing)
                [Set]("ClientCode", Nothing)
            Else
                [Set]("ClientID", Value.ClientID)
                [Set]("ClientCode", Value.ClientCode)
            End If
        End Set
    End Property

    Public Property SubClient() As SubClient
        Get
            If Client Is Nothing Then Return Nothing
            ' The sub-client is resolved on the task's current client from the stored
            ' SubClientCode. A task with no client returns Nothing even when a code is stored.
            Return Client.GetSubClient(SubclientCode)
        End Get
        Set(ByVal Value As SubClient)
            If Value Is Nothing Then
                [Set]("SubClientCode", Nothing)
                [Set]("SubClientName", Nothing)
            Else
                [Set]("SubClientCode", Value.SubClientCode)
                [Set]("SubClientName", Value.SubClientName)
            End If
        End Set
    End Property

    ''' <summary>Setting the item also sets its activity, invoice group and unit charge.</summary>
    Public Property Item() As AvailableItem
        Get
            If _Row.IsNull("ItemID") Then Return Nothing
            ' The item is looked up against the task's own SiteID, not the current site.
            Return AvailableItem.Find(GetStr("SiteID"), _Row("ItemID"))
        End Get
        Set(ByVal Value As AvailableItem)
            ' Clearing the item clears only ItemID and ItemCode. ActivityID, ActivityCode,
            ' UnitCharge and the amounts keep their last values.
            If Value Is Nothing Then
                [Set]("ItemID", Nothing)
                [Set]("ItemCode", Nothing)
                Return
            End If
            [Set]("ItemID", Value.ItemID)
            [Set]("ItemCode", Value.ItemCode)
            [Set]("ActivityID", Value.ActivityGroup.ActivityID)
            [Set]("ActivityCode", Value.ActivityGroup.ActivityCode)
            ' Runs after ItemID is set, so the UpdateBillingAmt triggered by the UnitCharge setter
            ' finds the new item when it computes Tax. Moving this line above the ItemID write
            ' would use the previous item's tax rate.
            UnitCharge = Value.CurrentPrice()
        End Set
    End Property

    ''' <summary>The client's language, for the standard descriptions.</summary>
    Public ReadOnly Property PreferedLanguage() As Language
        Get
            If Client Is Nothing Then Return Nothing
            Return Client.DefaultLanguage
        End Get
    End Property

    Public ReadOnly Property Running() As Boolean
        Get
            Return Status = TaskTimerStatus.Active
        End Get
    End Property

    ''' <summary>A task can be finished when it has a client, an item and units and its timer is stopped.</summary>
    Public ReadOnly Property CanClose() As Boolean
        Get
            ' A running task can never be closed. A task also needs a linked client and item and
            ' at least one unit. A task whose units were edited down to 0 fails this check.
            Return Not Running AndAlso Not _Row.IsNull("ClientID") AndAlso Not _Row.IsNull("ItemID") AndAlso Unit > 0
        End Get
    End Property

    Public Sub Start(ByVal Time As Date)
        ' Time only accumulates in Pause. Calling Start again while the timer runs moves the
        ' resume point, so the time between the two Starts is not counted.
        [Set]("LastResumeTime", Time)
        Status = TaskTimerStatus.Active
    End Sub

    ''' <summary>Adds the time since Start to the task and turns it into units (whole units, rounded up).</summary>
    Public Sub Pause(ByVal Time As Date)
        If Running Then
            ' The interval since the last Start is added to the stored seconds. Math.Max turns a
            ' Time earlier than LastResumeTime into 0, so a clock going backwards never lowers
            ' Duration.
            Dim seconds As Integer = CInt([Get]("Duration")) + CInt(Math.Max(0, (Time - CDate(_Row("LastResumeTime"))).TotalSeconds))
            [Set]("Duration", seconds)
            ' Ceiling rounds any part of a unit up: a duration of one unit plus one second gives 2
            ' units, and 0 seconds gives 0.
            Dim units As Integer = CInt(Math.Ceiling(seconds / (Constants.TASKUNITMINUTES * 60.0)))
            ' OriginalUnit keeps the timed count, while Unit can be edited afterwards.
            [Set]("OriginalUnit", units)
            Status = TaskTimerStatus.Paused
            ' Status is set to Paused before Unit, so handlers of UnitOrBillingAmt_Changed already
            ' see Running as False.
            Unit = units
        End If
    End Sub

    Public Sub CompleteTask(ByVal Time As Date)
        ' The final interval is added only if the timer is running. A paused task is finished with
        ' the units it already has.
        Pause(Time)
        Status = TaskTimerStatus.Finished
    End Sub

    Public Sub Delete()
        _Row.Delete()
    End Sub
End Class
