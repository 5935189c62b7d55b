<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim KodiLabel As System.Windows.Forms.Label
        Dim EmriLabel As System.Windows.Forms.Label
        Dim Mesatarja_LendeveLabel As System.Windows.Forms.Label
        Dim DitelindjaLabel As System.Windows.Forms.Label
        Me.ShkollaDataSet = New projektAccess1.ShkollaDataSet()
        Me.NxenesitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NxenesitTableAdapter = New projektAccess1.ShkollaDataSetTableAdapters.nxenesitTableAdapter()
        Me.TableAdapterManager = New projektAccess1.ShkollaDataSetTableAdapters.TableAdapterManager()
        Me.NxenesitBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.NxenesitBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.KodiTextBox = New System.Windows.Forms.TextBox()
        Me.EmriTextBox = New System.Windows.Forms.TextBox()
        Me.Mesatarja_LendeveTextBox = New System.Windows.Forms.TextBox()
        Me.DitelindjaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        KodiLabel = New System.Windows.Forms.Label()
        EmriLabel = New System.Windows.Forms.Label()
        Mesatarja_LendeveLabel = New System.Windows.Forms.Label()
        DitelindjaLabel = New System.Windows.Forms.Label()
        CType(Me.ShkollaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NxenesitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NxenesitBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NxenesitBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'ShkollaDataSet
        '
        Me.ShkollaDataSet.DataSetName = "ShkollaDataSet"
        Me.ShkollaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NxenesitBindingSource
        '
        Me.NxenesitBindingSource.DataMember = "nxenesit"
        Me.NxenesitBindingSource.DataSource = Me.ShkollaDataSet
        '
        'NxenesitTableAdapter
        '
        Me.NxenesitTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.nxenesitTableAdapter = Me.NxenesitTableAdapter
        Me.TableAdapterManager.UpdateOrder = projektAccess1.ShkollaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'NxenesitBindingNavigator
        '
        Me.NxenesitBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.NxenesitBindingNavigator.BindingSource = Me.NxenesitBindingSource
        Me.NxenesitBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.NxenesitBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.NxenesitBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.NxenesitBindingNavigatorSaveItem})
        Me.NxenesitBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.NxenesitBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.NxenesitBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.NxenesitBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.NxenesitBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.NxenesitBindingNavigator.Name = "NxenesitBindingNavigator"
        Me.NxenesitBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.NxenesitBindingNavigator.Size = New System.Drawing.Size(508, 25)
        Me.NxenesitBindingNavigator.TabIndex = 0
        Me.NxenesitBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 15)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'NxenesitBindingNavigatorSaveItem
        '
        Me.NxenesitBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NxenesitBindingNavigatorSaveItem.Image = CType(resources.GetObject("NxenesitBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.NxenesitBindingNavigatorSaveItem.Name = "NxenesitBindingNavigatorSaveItem"
        Me.NxenesitBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.NxenesitBindingNavigatorSaveItem.Text = "Save Data"
        '
        'KodiLabel
        '
        KodiLabel.AutoSize = True
        KodiLabel.Location = New System.Drawing.Point(161, 72)
        KodiLabel.Name = "KodiLabel"
        KodiLabel.Size = New System.Drawing.Size(31, 13)
        KodiLabel.TabIndex = 1
        KodiLabel.Text = "Kodi:"
        '
        'KodiTextBox
        '
        Me.KodiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NxenesitBindingSource, "Kodi", True))
        Me.KodiTextBox.Location = New System.Drawing.Point(198, 69)
        Me.KodiTextBox.Name = "KodiTextBox"
        Me.KodiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KodiTextBox.TabIndex = 2
        '
        'EmriLabel
        '
        EmriLabel.AutoSize = True
        EmriLabel.Location = New System.Drawing.Point(162, 130)
        EmriLabel.Name = "EmriLabel"
        EmriLabel.Size = New System.Drawing.Size(30, 13)
        EmriLabel.TabIndex = 3
        EmriLabel.Text = "Emri:"
        '
        'EmriTextBox
        '
        Me.EmriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NxenesitBindingSource, "Emri", True))
        Me.EmriTextBox.Location = New System.Drawing.Point(198, 127)
        Me.EmriTextBox.Name = "EmriTextBox"
        Me.EmriTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EmriTextBox.TabIndex = 4
        '
        'Mesatarja_LendeveLabel
        '
        Mesatarja_LendeveLabel.AutoSize = True
        Mesatarja_LendeveLabel.Location = New System.Drawing.Point(91, 178)
        Mesatarja_LendeveLabel.Name = "Mesatarja_LendeveLabel"
        Mesatarja_LendeveLabel.Size = New System.Drawing.Size(101, 13)
        Mesatarja_LendeveLabel.TabIndex = 5
        Mesatarja_LendeveLabel.Text = "Mesatarja Lendeve:"
        '
        'Mesatarja_LendeveTextBox
        '
        Me.Mesatarja_LendeveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NxenesitBindingSource, "Mesatarja Lendeve", True))
        Me.Mesatarja_LendeveTextBox.Location = New System.Drawing.Point(198, 175)
        Me.Mesatarja_LendeveTextBox.Name = "Mesatarja_LendeveTextBox"
        Me.Mesatarja_LendeveTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Mesatarja_LendeveTextBox.TabIndex = 6
        '
        'DitelindjaLabel
        '
        DitelindjaLabel.AutoSize = True
        DitelindjaLabel.Location = New System.Drawing.Point(139, 237)
        DitelindjaLabel.Name = "DitelindjaLabel"
        DitelindjaLabel.Size = New System.Drawing.Size(53, 13)
        DitelindjaLabel.TabIndex = 7
        DitelindjaLabel.Text = "Ditelindja:"
        '
        'DitelindjaDateTimePicker
        '
        Me.DitelindjaDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NxenesitBindingSource, "Ditelindja", True))
        Me.DitelindjaDateTimePicker.Location = New System.Drawing.Point(198, 233)
        Me.DitelindjaDateTimePicker.Name = "DitelindjaDateTimePicker"
        Me.DitelindjaDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DitelindjaDateTimePicker.TabIndex = 8
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 265)
        Me.Controls.Add(DitelindjaLabel)
        Me.Controls.Add(Me.DitelindjaDateTimePicker)
        Me.Controls.Add(Mesatarja_LendeveLabel)
        Me.Controls.Add(Me.Mesatarja_LendeveTextBox)
        Me.Controls.Add(EmriLabel)
        Me.Controls.Add(Me.EmriTextBox)
        Me.Controls.Add(KodiLabel)
        Me.Controls.Add(Me.KodiTextBox)
        Me.Controls.Add(Me.NxenesitBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.ShkollaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NxenesitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NxenesitBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NxenesitBindingNavigator.ResumeLayout(False)
        Me.NxenesitBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ShkollaDataSet As projektAccess1.ShkollaDataSet
    Friend WithEvents NxenesitBindingSource As BindingSource
    Friend WithEvents NxenesitTableAdapter As projektAccess1.ShkollaDataSetTableAdapters.nxenesitTableAdapter
    Friend WithEvents TableAdapterManager As projektAccess1.ShkollaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents NxenesitBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents NxenesitBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents KodiTextBox As TextBox
    Friend WithEvents EmriTextBox As TextBox
    Friend WithEvents Mesatarja_LendeveTextBox As TextBox
    Friend WithEvents DitelindjaDateTimePicker As DateTimePicker
End Class
