<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8cCopy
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
        Me.MokalfatDataGridView = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MokalfatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClubDataSet80 = New club.clubDataSet80()
        Me.MokalfatBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MokalfatTableAdapter = New club.clubDataSet80TableAdapters.MokalfatTableAdapter()
        Me.TableAdapterManager = New club.clubDataSet80TableAdapters.TableAdapterManager()
        CType(Me.MokalfatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.MokalfatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClubDataSet80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MokalfatBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MokalfatDataGridView
        '
        Me.MokalfatDataGridView.AutoGenerateColumns = False
        Me.MokalfatDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MokalfatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.MokalfatDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.MokalfatDataGridView.DataSource = Me.MokalfatBindingSource1
        Me.MokalfatDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MokalfatDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.MokalfatDataGridView.Name = ""
        Me.MokalfatDataGridView.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MokalfatDataGridView.Size = New System.Drawing.Size(499, 439)
        Me.MokalfatDataGridView.TabIndex = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = ""
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(100, 26)
        Me.ContextMenuStrip1.Text = ""
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = ""
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(99, 22)
        Me.ToolStripMenuItem1.Text = ""
        '
        'MokalfatBindingSource
        '
        Me.MokalfatBindingSource.DataMember = ""
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = ""
        Me.DataGridViewTextBoxColumn3.HeaderText = ""
        Me.DataGridViewTextBoxColumn3.Name = ""
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = ""
        Me.DataGridViewTextBoxColumn2.HeaderText = ""
        Me.DataGridViewTextBoxColumn2.Name = ""
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = ""
        Me.DataGridViewTextBoxColumn1.HeaderText = ""
        Me.DataGridViewTextBoxColumn1.Name = ""
        Me.DataGridViewTextBoxColumn1.Width = 55
        '
        'ClubDataSet80
        '
        Me.ClubDataSet80.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MokalfatBindingSource1
        '
        Me.MokalfatBindingSource1.DataMember = ""
        Me.MokalfatBindingSource1.DataSource = Me.ClubDataSet80
        '
        'MokalfatTableAdapter
        '
        Me.MokalfatTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.MokalfatTableAdapter = Me.MokalfatTableAdapter
        Me.TableAdapterManager.UpdateOrder = club.clubDataSet80TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Form8cCopy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(499, 439)
        Me.Controls.Add(Me.MokalfatDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = ""
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        Me.TopMost = True
        CType(Me.MokalfatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.MokalfatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClubDataSet80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MokalfatBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MokalfatDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MokalfatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClubDataSet80 As club.clubDataSet80
    Friend WithEvents MokalfatBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MokalfatTableAdapter As club.clubDataSet80TableAdapters.MokalfatTableAdapter
    Friend WithEvents TableAdapterManager As club.clubDataSet80TableAdapters.TableAdapterManager

End Class
