<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPublishers
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IDLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim ContactLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPublishers))
        Me.PublisherBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.PublisherBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BooksSQLServer_version13DataSet = New WindowsApp2.BooksSQLServer_version13DataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PublisherBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.txtPubID = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtContact = New System.Windows.Forms.TextBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.PublisherTableAdapter = New WindowsApp2.BooksSQLServer_version13DataSetTableAdapters.PublisherTableAdapter()
        Me.TableAdapterManager = New WindowsApp2.BooksSQLServer_version13DataSetTableAdapters.TableAdapterManager()
        Me.txtPhoneNumber = New System.Windows.Forms.TextBox()
        Me.btnCloseSave = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.mtxtPhone = New System.Windows.Forms.MaskedTextBox()
        IDLabel = New System.Windows.Forms.Label()
        NameLabel = New System.Windows.Forms.Label()
        ContactLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        CType(Me.PublisherBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PublisherBindingNavigator.SuspendLayout()
        CType(Me.PublisherBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BooksSQLServer_version13DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(12, 42)
        IDLabel.Name = "PubIDLabel"
        IDLabel.Size = New System.Drawing.Size(47, 15)
        IDLabel.TabIndex = 1
        IDLabel.Text = "Pub ID:"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(12, 68)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(44, 15)
        NameLabel.TabIndex = 3
        NameLabel.Text = "Name:"
        '
        'ContactLabel
        '
        ContactLabel.AutoSize = True
        ContactLabel.Location = New System.Drawing.Point(12, 94)
        ContactLabel.Name = "ContactLabel"
        ContactLabel.Size = New System.Drawing.Size(51, 15)
        ContactLabel.TabIndex = 5
        ContactLabel.Text = "Contact:"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(12, 120)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(46, 15)
        PhoneLabel.TabIndex = 7
        PhoneLabel.Text = "Phone:"
        '
        'PublisherBindingNavigator
        '
        Me.PublisherBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PublisherBindingNavigator.BindingSource = Me.PublisherBindingSource
        Me.PublisherBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PublisherBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PublisherBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.PublisherBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PublisherBindingNavigatorSaveItem})
        Me.PublisherBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PublisherBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PublisherBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PublisherBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PublisherBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PublisherBindingNavigator.Name = "PublisherBindingNavigator"
        Me.PublisherBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PublisherBindingNavigator.Size = New System.Drawing.Size(402, 27)
        Me.PublisherBindingNavigator.TabIndex = 0
        Me.PublisherBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'PublisherBindingSource
        '
        Me.PublisherBindingSource.DataMember = "Publisher"
        Me.PublisherBindingSource.DataSource = Me.BooksSQLServer_version13DataSet
        '
        'BooksSQLServer_version13DataSet
        '
        Me.BooksSQLServer_version13DataSet.DataSetName = "BooksSQLServer_version13DataSet"
        Me.BooksSQLServer_version13DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(45, 28)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(29, 28)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(29, 28)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(29, 28)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 31)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(29, 28)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(29, 28)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'PublisherBindingNavigatorSaveItem
        '
        Me.PublisherBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PublisherBindingNavigatorSaveItem.Image = CType(resources.GetObject("PublisherBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PublisherBindingNavigatorSaveItem.Name = "PublisherBindingNavigatorSaveItem"
        Me.PublisherBindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 28)
        Me.PublisherBindingNavigatorSaveItem.Text = "Save Data"
        '
        'txtPubID
        '
        Me.txtPubID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PublisherBindingSource, "PubID", True))
        Me.txtPubID.Location = New System.Drawing.Point(69, 42)
        Me.txtPubID.MaxLength = 2
        Me.txtPubID.Name = "txtPubID"
        Me.txtPubID.Size = New System.Drawing.Size(200, 20)
        Me.txtPubID.TabIndex = 2
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PublisherBindingSource, "Name", True))
        Me.txtName.Location = New System.Drawing.Point(69, 65)
        Me.txtName.MaxLength = 25
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(200, 20)
        Me.txtName.TabIndex = 4
        '
        'txtContact
        '
        Me.txtContact.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PublisherBindingSource, "Contact", True))
        Me.txtContact.Location = New System.Drawing.Point(69, 91)
        Me.txtContact.MaxLength = 25
        Me.txtContact.Name = "txtContact"
        Me.txtContact.Size = New System.Drawing.Size(200, 20)
        Me.txtContact.TabIndex = 6
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PublisherBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(69, 120)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PhoneTextBox.TabIndex = 8
        '
        'PublisherTableAdapter
        '
        Me.PublisherTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AuthorTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BookAuthorTableAdapter = Nothing
        Me.TableAdapterManager.BooksTableAdapter = Nothing
        Me.TableAdapterManager.CustomersTableAdapter = Nothing
        Me.TableAdapterManager.OrderItemsTableAdapter = Nothing
        Me.TableAdapterManager.OrdersTableAdapter = Nothing
        Me.TableAdapterManager.PublisherTableAdapter = Me.PublisherTableAdapter
        Me.TableAdapterManager.UpdateOrder = WindowsApp2.BooksSQLServer_version13DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'txtPhoneNumber
        '
        Me.txtPhoneNumber.Location = New System.Drawing.Point(64, 117)
        Me.txtPhoneNumber.MaxLength = 12
        Me.txtPhoneNumber.Name = "txtPhoneNumber"
        Me.txtPhoneNumber.Size = New System.Drawing.Size(200, 20)
        Me.txtPhoneNumber.TabIndex = 8
        '
        'btnCloseSave
        '
        Me.btnCloseSave.Location = New System.Drawing.Point(285, 42)
        Me.btnCloseSave.Name = "btnCloseSave"
        Me.btnCloseSave.Size = New System.Drawing.Size(85, 23)
        Me.btnCloseSave.TabIndex = 9
        Me.btnCloseSave.Text = "Close/Save"
        Me.btnCloseSave.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(285, 112)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(105, 23)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "Close w/o Save"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'mtxtPhone
        '
        Me.mtxtPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PublisherBindingSource, "Phone", True))
        Me.mtxtPhone.Location = New System.Drawing.Point(69, 117)
        Me.mtxtPhone.Mask = "000-000-0000"
        Me.mtxtPhone.Name = "mtxtPhone"
        Me.mtxtPhone.Size = New System.Drawing.Size(195, 20)
        Me.mtxtPhone.TabIndex = 11
        '
        'frmPublishers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(402, 233)
        Me.Controls.Add(Me.mtxtPhone)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCloseSave)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.txtPubID)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(ContactLabel)
        Me.Controls.Add(Me.txtContact)
        Me.Controls.Add(PhoneLabel)
        Me.Controls.Add(Me.txtPhoneNumber)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.Controls.Add(Me.PublisherBindingNavigator)
        Me.Name = "frmPublishers"
        Me.Text = "frmPublishers"
        CType(Me.PublisherBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PublisherBindingNavigator.ResumeLayout(False)
        Me.PublisherBindingNavigator.PerformLayout()
        CType(Me.PublisherBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BooksSQLServer_version13DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BooksSQLServer_version13DataSet As WindowsApp2.BooksSQLServer_version13DataSet
    Friend WithEvents PublisherBindingSource As BindingSource
    Friend WithEvents PublisherTableAdapter As WindowsApp2.BooksSQLServer_version13DataSetTableAdapters.PublisherTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApp2.BooksSQLServer_version13DataSetTableAdapters.TableAdapterManager
    Friend WithEvents PublisherBindingNavigator As BindingNavigator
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
    Friend WithEvents PublisherBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents txtPubID As TextBox
    Friend WithEvents txtName As TextBox
    Friend WithEvents txtContact As TextBox
    Friend WithEvents PhoneTextBox As TextBox
    Friend WithEvents txtPhoneNumber As TextBox
    Friend WithEvents btnCloseSave As Button
    Friend WithEvents btnClose As Button
    Friend WithEvents mtxtPhone As MaskedTextBox
End Class
