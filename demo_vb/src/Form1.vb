Imports XID_DesignerLib

Public Partial Class Form1
    ''' <summary>
    ''' These lists are shared by all buttons. devs is filled only by Detect devices, and tags only
    ''' by Find tags. Until then, the other buttons work on empty lists and do nothing.
    ''' </summary>
    Dim mgr As New XID_Manager
    Dim devs As New XID_DevicesList
    Dim tags As New XID_TagsList

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub DetectDevices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetectDevices.Click
        'searching devices and filling DeviceList

        Cursor = Cursors.WaitCursor

        'detect all available devices
        mgr.DetectDevices()

        'Get all detected devices to device list
        'Clears previous devices/ports list.
        mgr.GetDevices(devs)

        'clear devices list from previous tags list
        DevicesList.Items.Clear()

        'Print devices in Devices list form
        For Each d As XID_Device In devs
            ' The text and sub-items must keep the order of the Model, ID and Port columns.
            Dim item = DevicesList.Items.Add(d.Model)
            'with ref parameters
            item.SubItems.Add(d.ID)
            item.SubItems.Add(d.Port)
        Next

        Cursor = Cursors.Default
    End Sub

    Private Sub FindTags_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindTags.Click
        ' A new control is created on each click. The readers stay linked only until
        ' UnlinkAllReaders at the end of the handler.
        Dim sCtrl As New XID_SimpleReadersControl
        Dim I
        'find tags 
        Cursor = Cursors.WaitCursor

        'describe readers we work with
        sCtrl.LinkReaders(devs)

        'search for tags with series of commands
        '(see samples for 14443A presence check, building commands, sending basic commands, sending library commands) 
        sCtrl.FindCards.ExpectedCardsCount = 10
        sCtrl.FindCards.ExpectedCardsStandards.UseISO14443A = True
        sCtrl.FindCards.ExpectedCardsStandards.UseISO14443B = True
        sCtrl.FindCards.ExpectedCardsStandards.UseISO15693 = True
        ' Only the search includes EPC UHF tags. Read and write enable just the three other
        ' standards.
        sCtrl.FindCards.ExpectedCardsStandards.UseEPC_G2C1UHF = True
        sCtrl.FindCards.UsedReaders = devs
        sCtrl.FindCards.Execute(tags) 'find cards

        'Place tags to tags list
        TagsList.Items.Clear() 'clear tags list from previous tags

        ' With no tags found, the count is zero and the loop adds no rows.
        For I = 0 To tags.Count - 1
            TagsList.Items.Add(tags.Item(I).TypeStr)
            TagsList.Items.Item(I).SubItems.Add(tags.Item(I).ID)
            ' The empty cell makes SubItems(2) exist, which Read tags later fills with the tag's
            ' data text.
            TagsList.Items.Item(I).SubItems.Add("")
        Next

        sCtrl.UnlinkAllReaders()
        Cursor = Cursors.Default
    End Sub


    Private Sub Beep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Beep.Click
        Dim sCtrl As New XID_SimpleReadersControl
        Dim i
        Cursor = Cursors.WaitCursor

        'describe readers we work with. On this step device resets.
        sCtrl.LinkReaders(devs)

        'Beep with all devices
        For i = 0 To devs.Count - 1
            sCtrl.Beep(devs.Item(i))
        Next

        sCtrl.UnlinkAllReaders()
        Cursor = Cursors.Default
    End Sub


    Private Sub ReadTags_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadTags.Click
        Dim sCtrl As New XID_SimpleReadersControl
        Dim i
        Cursor = Cursors.WaitCursor

        'describe readers we work with
        sCtrl.LinkReaders(devs)

        'read data from tags with series of commands
        sCtrl.ReadData.ExpectedCardsStandards.UseISO14443A = True
        sCtrl.ReadData.ExpectedCardsStandards.UseISO14443B = True
        sCtrl.ReadData.ExpectedCardsStandards.UseISO15693 = True
        sCtrl.ReadData.UsedReaders = devs
        sCtrl.ReadData.Execute(tags)

        'Filling data for tags
        For i = 0 To tags.Count - 1
            ' Row i must belong to tag i and already have its empty third cell. Both come from the
            ' last Find tags, so run that first and keep the list order unchanged.
            TagsList.Items(i).SubItems(2).Text = tags.Item(i).AllDataAsTextString
        Next

        sCtrl.UnlinkAllReaders()
        Cursor = Cursors.Default

    End Sub

    Private Sub WriteData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteData.Click
        Dim sCtrl As New XID_SimpleReadersControl
        Cursor = Cursors.WaitCursor

        'describe readers we work with
        sCtrl.LinkReaders(devs)
        'describe standards of cards to work with
        sCtrl.WriteData.ExpectedCardsStandards.UseISO14443A = True
        sCtrl.WriteData.ExpectedCardsStandards.UseISO14443B = True
        sCtrl.WriteData.ExpectedCardsStandards.UseISO15693 = True

        'build sequence of commands (altough we hit all devices simultaneosly)
        sCtrl.WriteData.UsedReaders = devs

        'build sequence of commands (write data from the text box)
        sCtrl.WriteData.AllDataAsTextString = TextData.Text

        'execute
        sCtrl.WriteData.Execute(tags)

        sCtrl.UnlinkAllReaders()
        Cursor = Cursors.Default
    End Sub

    Private Sub Led_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Led.Click
        Dim dev As New XID_ControlX
        Cursor = Cursors.WaitCursor

        dev.LinkDevices(devs)
        Dim I
        For I = 0 To devs.Count - 1
            'select device to work with
            dev.SelectDevice(devs(I))

            'set command parameters
            dev.QueryDevices.AnyType.Signal.in_LedBlink = True
            dev.QueryDevices.AnyType.Signal.in_SignalsCount = 3
            dev.QueryDevices.AnyType.Signal.in_SignalType = XID_DesignerLib.XID_eSignalTypes.x_eLed
            dev.QueryDevices.AnyType.Signal.in_LedColor = XID_DesignerLib.XID_eLedColor.dnrLedColorYellow

            'execute command
            dev.QueryDevices.AnyType.Signal.do_Signal()
        Next

        dev.UnlinkAllDevices()
        Cursor = Cursors.Default

    End Sub


End Class
