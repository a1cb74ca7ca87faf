<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.TextData = New System.Windows.Forms.TextBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.WriteData = New System.Windows.Forms.Button()
        Me.ReadTags = New System.Windows.Forms.Button()
        Me.TagsList = New System.Windows.Forms.ListView()
        Me.Type = New System.Windows.Forms.ColumnHeader()
        Me.UID = New System.Windows.Forms.ColumnHeader()
        Me.Data = New System.Windows.Forms.ColumnHeader()
        Me.FindTags = New System.Windows.Forms.Button()
        Me.DetectDevices = New System.Windows.Forms.Button()
        Me.DevicesList = New System.Windows.Forms.ListView()
        Me.Model = New System.Windows.Forms.ColumnHeader()
        Me.ID = New System.Windows.Forms.ColumnHeader()
        Me.Port = New System.Windows.Forms.ColumnHeader()
        Me.splitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.Beep = New System.Windows.Forms.Button()
        Me.Led = New System.Windows.Forms.Button()
        Me.splitContainer1.Panel1.SuspendLayout()
        Me.splitContainer1.Panel2.SuspendLayout()
        Me.splitContainer1.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextData
        '
        Me.TextData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextData.Location = New System.Drawing.Point(67, 54)
        Me.TextData.Name = "TextData"
        Me.TextData.Size = New System.Drawing.Size(495, 20)
        Me.TextData.TabIndex = 5
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(6, 57)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(52, 13)
        Me.label1.TabIndex = 4
        Me.label1.Text = "Text data"
        '
        'WriteData
        '
        Me.WriteData.Location = New System.Drawing.Point(394, 18)
        Me.WriteData.Name = "WriteData"
        Me.WriteData.Size = New System.Drawing.Size(118, 29)
        Me.WriteData.TabIndex = 3
        Me.WriteData.Text = "Write data"
        Me.WriteData.UseVisualStyleBackColor = True
        '
        'ReadTags
        '
        Me.ReadTags.Location = New System.Drawing.Point(259, 18)
        Me.ReadTags.Name = "ReadTags"
        Me.ReadTags.Size = New System.Drawing.Size(127, 29)
        Me.ReadTags.TabIndex = 2
        Me.ReadTags.Text = "Read tags"
        Me.ReadTags.UseVisualStyleBackColor = True
        '
        'TagsList
        '
        Me.TagsList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TagsList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Type, Me.UID, Me.Data})
        Me.TagsList.GridLines = True
        Me.TagsList.Location = New System.Drawing.Point(6, 80)
        Me.TagsList.Name = "TagsList"
        Me.TagsList.Size = New System.Drawing.Size(557, 470)
        Me.TagsList.TabIndex = 1
        Me.TagsList.UseCompatibleStateImageBehavior = False
        Me.TagsList.View = System.Windows.Forms.View.Details
        '
        'Type
        '
        Me.Type.Text = "Type"
        Me.Type.Width = 84
        '
        'UID
        '
        Me.UID.Text = "ID"
        Me.UID.Width = 156
        '
        'Data
        '
        Me.Data.Text = "Data"
        Me.Data.Width = 256
        '
        'FindTags
        '
        Me.FindTags.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FindTags.Cursor = System.Windows.Forms.Cursors.Default
        Me.FindTags.Location = New System.Drawing.Point(6, 19)
        Me.FindTags.Name = "FindTags"
        Me.FindTags.Size = New System.Drawing.Size(141, 29)
        Me.FindTags.TabIndex = 0
        Me.FindTags.Text = "Find tags"
        Me.FindTags.UseVisualStyleBackColor = True
        '
        'DetectDevices
        '
        Me.DetectDevices.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetectDevices.Cursor = System.Windows.Forms.Cursors.Default
        Me.DetectDevices.Location = New System.Drawing.Point(6, 19)
        Me.DetectDevices.Name = "DetectDevices"
        Me.DetectDevices.Size = New System.Drawing.Size(252, 32)
        Me.DetectDevices.TabIndex = 1
        Me.DetectDevices.Text = "Detect devices"
        Me.DetectDevices.UseVisualStyleBackColor = True
        '
        'DevicesList
        '
        Me.DevicesList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DevicesList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Model, Me.ID, Me.Port})
        Me.DevicesList.Cursor = System.Windows.Forms.Cursors.Default
        Me.DevicesList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DevicesList.GridLines = True
        Me.DevicesList.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.DevicesList.Location = New System.Drawing.Point(6, 57)
        Me.DevicesList.Name = "DevicesList"
        Me.DevicesList.Size = New System.Drawing.Size(252, 492)
        Me.DevicesList.TabIndex = 0
        Me.DevicesList.UseCompatibleStateImageBehavior = False
        Me.DevicesList.View = System.Windows.Forms.View.Details
        '
        'Model
        '
        Me.Model.Text = "Model"
        '
        'ID
        '
        Me.ID.Text = "ID"
        Me.ID.Width = 118
        '
        'Port
        '
        Me.Port.Text = "Port"
        '
        'splitContainer1
        '
        Me.splitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.splitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.splitContainer1.Name = "splitContainer1"
        '
        'splitContainer1.Panel1
        '
        Me.splitContainer1.Panel1.Controls.Add(Me.groupBox1)
        '
        'splitContainer1.Panel2
        '
        Me.splitContainer1.Panel2.Controls.Add(Me.groupBox2)
        Me.splitContainer1.Size = New System.Drawing.Size(849, 561)
        Me.splitContainer1.SplitterDistance = 270
        Me.splitContainer1.TabIndex = 4
        '
        'groupBox1
        '
        Me.groupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.groupBox1.Controls.Add(Me.DetectDevices)
        Me.groupBox1.Controls.Add(Me.DevicesList)
        Me.groupBox1.Location = New System.Drawing.Point(3, 3)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(264, 555)
        Me.groupBox1.TabIndex = 1
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Devices list"
        '
        'groupBox2
        '
        Me.groupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.groupBox2.Controls.Add(Me.Led)
        Me.groupBox2.Controls.Add(Me.Beep)
        Me.groupBox2.Controls.Add(Me.TextData)
        Me.groupBox2.Controls.Add(Me.label1)
        Me.groupBox2.Controls.Add(Me.WriteData)
        Me.groupBox2.Controls.Add(Me.ReadTags)
        Me.groupBox2.Controls.Add(Me.TagsList)
        Me.groupBox2.Controls.Add(Me.FindTags)
        Me.groupBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.groupBox2.Location = New System.Drawing.Point(3, 3)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(568, 555)
        Me.groupBox2.TabIndex = 0
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Tags list"
        '
        'Beep
        '
        Me.Beep.Location = New System.Drawing.Point(210, 19)
        Me.Beep.Name = "Beep"
        Me.Beep.Size = New System.Drawing.Size(43, 29)
        Me.Beep.TabIndex = 6
        Me.Beep.Text = "Beep"
        Me.Beep.UseVisualStyleBackColor = True
        '
        'Led
        '
        Me.Led.Location = New System.Drawing.Point(153, 18)
        Me.Led.Name = "Led"
        Me.Led.Size = New System.Drawing.Size(51, 29)
        Me.Led.TabIndex = 7
        Me.Led.Text = "Led"
        Me.Led.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(849, 561)
        Me.Controls.Add(Me.splitContainer1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.splitContainer1.Panel1.ResumeLayout(False)
        Me.splitContainer1.Panel2.ResumeLayout(False)
        Me.splitContainer1.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents TextData As System.Windows.Forms.TextBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents WriteData As System.Windows.Forms.Button
    Private WithEvents ReadTags As System.Windows.Forms.Button
    Private WithEvents TagsList As System.Windows.Forms.ListView
    Private WithEvents Type As System.Windows.Forms.ColumnHeader
    Private WithEvents UID As System.Windows.Forms.ColumnHeader
    Private WithEvents Data As System.Windows.Forms.ColumnHeader
    Private WithEvents FindTags As System.Windows.Forms.Button
    Private WithEvents DetectDevices As System.Windows.Forms.Button
    Private WithEvents DevicesList As System.Windows.Forms.ListView
    Private WithEvents Model As System.Windows.Forms.ColumnHeader
    Private WithEvents ID As System.Windows.Forms.ColumnHeader
    Private WithEvents Port As System.Windows.Forms.ColumnHeader
    Private WithEvents splitContainer1 As System.Windows.Forms.SplitContainer
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents Beep As System.Windows.Forms.Button
    Private WithEvents Led As System.Windows.Forms.Button
End Class
