<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class arrayListForm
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
        Me.btnShowAmounts = New System.Windows.Forms.Button()
        Me.btnShowBooks = New System.Windows.Forms.Button()
        Me.lstShow = New System.Windows.Forms.ListBox()
        Me.btnInsertBook = New System.Windows.Forms.Button()
        Me.lblBookInsert = New System.Windows.Forms.Label()
        Me.txtBookToInsert = New System.Windows.Forms.TextBox()
        Me.lblLocation = New System.Windows.Forms.Label()
        Me.txtLocation = New System.Windows.Forms.TextBox()
        Me.btnRemoveBook = New System.Windows.Forms.Button()
        Me.lblRemove = New System.Windows.Forms.Label()
        Me.txtRemoveBook = New System.Windows.Forms.TextBox()
        Me.lblIndxRemove = New System.Windows.Forms.Label()
        Me.txtIndexRemove = New System.Windows.Forms.TextBox()
        Me.btnIndexRemove = New System.Windows.Forms.Button()
        Me.lblBooktofind = New System.Windows.Forms.Label()
        Me.txtBooktofind = New System.Windows.Forms.TextBox()
        Me.btnBooktofind = New System.Windows.Forms.Button()
        Me.btnFindifthere = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnShowAmounts
        '
        Me.btnShowAmounts.Location = New System.Drawing.Point(9, 15)
        Me.btnShowAmounts.Name = "btnShowAmounts"
        Me.btnShowAmounts.Size = New System.Drawing.Size(126, 28)
        Me.btnShowAmounts.TabIndex = 0
        Me.btnShowAmounts.Text = "Click to Show Amounts"
        Me.btnShowAmounts.UseVisualStyleBackColor = True
        '
        'btnShowBooks
        '
        Me.btnShowBooks.Location = New System.Drawing.Point(142, 17)
        Me.btnShowBooks.Name = "btnShowBooks"
        Me.btnShowBooks.Size = New System.Drawing.Size(124, 25)
        Me.btnShowBooks.TabIndex = 1
        Me.btnShowBooks.Text = "Click to Show Books"
        Me.btnShowBooks.UseVisualStyleBackColor = True
        '
        'lstShow
        '
        Me.lstShow.FormattingEnabled = True
        Me.lstShow.Location = New System.Drawing.Point(12, 55)
        Me.lstShow.Name = "lstShow"
        Me.lstShow.Size = New System.Drawing.Size(199, 82)
        Me.lstShow.TabIndex = 2
        '
        'btnInsertBook
        '
        Me.btnInsertBook.Location = New System.Drawing.Point(9, 208)
        Me.btnInsertBook.Name = "btnInsertBook"
        Me.btnInsertBook.Size = New System.Drawing.Size(128, 26)
        Me.btnInsertBook.TabIndex = 3
        Me.btnInsertBook.Text = "Click to insert a book"
        Me.btnInsertBook.UseVisualStyleBackColor = True
        '
        'lblBookInsert
        '
        Me.lblBookInsert.AutoSize = True
        Me.lblBookInsert.Location = New System.Drawing.Point(11, 151)
        Me.lblBookInsert.Name = "lblBookInsert"
        Me.lblBookInsert.Size = New System.Drawing.Size(76, 13)
        Me.lblBookInsert.TabIndex = 4
        Me.lblBookInsert.Text = "Book to Insert:"
        '
        'txtBookToInsert
        '
        Me.txtBookToInsert.Location = New System.Drawing.Point(93, 149)
        Me.txtBookToInsert.Name = "txtBookToInsert"
        Me.txtBookToInsert.Size = New System.Drawing.Size(142, 20)
        Me.txtBookToInsert.TabIndex = 5
        '
        'lblLocation
        '
        Me.lblLocation.AutoSize = True
        Me.lblLocation.Location = New System.Drawing.Point(9, 175)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(91, 13)
        Me.lblLocation.TabIndex = 6
        Me.lblLocation.Text = "Location to insert:"
        '
        'txtLocation
        '
        Me.txtLocation.Location = New System.Drawing.Point(108, 175)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(34, 20)
        Me.txtLocation.TabIndex = 7
        '
        'btnRemoveBook
        '
        Me.btnRemoveBook.Location = New System.Drawing.Point(9, 276)
        Me.btnRemoveBook.Name = "btnRemoveBook"
        Me.btnRemoveBook.Size = New System.Drawing.Size(239, 24)
        Me.btnRemoveBook.TabIndex = 8
        Me.btnRemoveBook.Text = "Click to remove a book by name"
        Me.btnRemoveBook.UseVisualStyleBackColor = True
        '
        'lblRemove
        '
        Me.lblRemove.AutoSize = True
        Me.lblRemove.Location = New System.Drawing.Point(11, 247)
        Me.lblRemove.Name = "lblRemove"
        Me.lblRemove.Size = New System.Drawing.Size(90, 13)
        Me.lblRemove.TabIndex = 9
        Me.lblRemove.Text = "Book to Remove:"
        '
        'txtRemoveBook
        '
        Me.txtRemoveBook.Location = New System.Drawing.Point(120, 246)
        Me.txtRemoveBook.Name = "txtRemoveBook"
        Me.txtRemoveBook.Size = New System.Drawing.Size(145, 20)
        Me.txtRemoveBook.TabIndex = 10
        '
        'lblIndxRemove
        '
        Me.lblIndxRemove.AutoSize = True
        Me.lblIndxRemove.Location = New System.Drawing.Point(9, 316)
        Me.lblIndxRemove.Name = "lblIndxRemove"
        Me.lblIndxRemove.Size = New System.Drawing.Size(134, 13)
        Me.lblIndxRemove.TabIndex = 11
        Me.lblIndxRemove.Text = "Index for Book to Remove:"
        '
        'txtIndexRemove
        '
        Me.txtIndexRemove.Location = New System.Drawing.Point(164, 315)
        Me.txtIndexRemove.Name = "txtIndexRemove"
        Me.txtIndexRemove.Size = New System.Drawing.Size(46, 20)
        Me.txtIndexRemove.TabIndex = 12
        '
        'btnIndexRemove
        '
        Me.btnIndexRemove.Location = New System.Drawing.Point(15, 352)
        Me.btnIndexRemove.Name = "btnIndexRemove"
        Me.btnIndexRemove.Size = New System.Drawing.Size(232, 26)
        Me.btnIndexRemove.TabIndex = 13
        Me.btnIndexRemove.Text = "Index of Book to Remove"
        Me.btnIndexRemove.UseVisualStyleBackColor = True
        '
        'lblBooktofind
        '
        Me.lblBooktofind.AutoSize = True
        Me.lblBooktofind.Location = New System.Drawing.Point(21, 391)
        Me.lblBooktofind.Name = "lblBooktofind"
        Me.lblBooktofind.Size = New System.Drawing.Size(67, 13)
        Me.lblBooktofind.TabIndex = 14
        Me.lblBooktofind.Text = "Book to find:"
        '
        'txtBooktofind
        '
        Me.txtBooktofind.Location = New System.Drawing.Point(100, 391)
        Me.txtBooktofind.Name = "txtBooktofind"
        Me.txtBooktofind.Size = New System.Drawing.Size(146, 20)
        Me.txtBooktofind.TabIndex = 15
        '
        'btnBooktofind
        '
        Me.btnBooktofind.Location = New System.Drawing.Point(19, 418)
        Me.btnBooktofind.Name = "btnBooktofind"
        Me.btnBooktofind.Size = New System.Drawing.Size(123, 24)
        Me.btnBooktofind.TabIndex = 16
        Me.btnBooktofind.Text = "Click to find book title"
        Me.btnBooktofind.UseVisualStyleBackColor = True
        '
        'btnFindifthere
        '
        Me.btnFindifthere.Location = New System.Drawing.Point(22, 453)
        Me.btnFindifthere.Name = "btnFindifthere"
        Me.btnFindifthere.Size = New System.Drawing.Size(120, 23)
        Me.btnFindifthere.TabIndex = 17
        Me.btnFindifthere.Text = "Click to find if in list"
        Me.btnFindifthere.UseVisualStyleBackColor = True
        '
        'arrayListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 520)
        Me.Controls.Add(Me.btnFindifthere)
        Me.Controls.Add(Me.btnBooktofind)
        Me.Controls.Add(Me.txtBooktofind)
        Me.Controls.Add(Me.lblBooktofind)
        Me.Controls.Add(Me.btnIndexRemove)
        Me.Controls.Add(Me.txtIndexRemove)
        Me.Controls.Add(Me.lblIndxRemove)
        Me.Controls.Add(Me.txtRemoveBook)
        Me.Controls.Add(Me.lblRemove)
        Me.Controls.Add(Me.btnRemoveBook)
        Me.Controls.Add(Me.txtLocation)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.txtBookToInsert)
        Me.Controls.Add(Me.lblBookInsert)
        Me.Controls.Add(Me.btnInsertBook)
        Me.Controls.Add(Me.lstShow)
        Me.Controls.Add(Me.btnShowBooks)
        Me.Controls.Add(Me.btnShowAmounts)
        Me.Name = "arrayListForm"
        Me.Text = "Array List Example"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnShowAmounts As System.Windows.Forms.Button
    Friend WithEvents btnShowBooks As System.Windows.Forms.Button
    Friend WithEvents lstShow As System.Windows.Forms.ListBox
    Friend WithEvents btnInsertBook As System.Windows.Forms.Button
    Friend WithEvents lblBookInsert As System.Windows.Forms.Label
    Friend WithEvents txtBookToInsert As System.Windows.Forms.TextBox
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents btnRemoveBook As System.Windows.Forms.Button
    Friend WithEvents lblRemove As System.Windows.Forms.Label
    Friend WithEvents txtRemoveBook As System.Windows.Forms.TextBox
    Friend WithEvents lblIndxRemove As System.Windows.Forms.Label
    Friend WithEvents txtIndexRemove As System.Windows.Forms.TextBox
    Friend WithEvents btnIndexRemove As System.Windows.Forms.Button
    Friend WithEvents lblBooktofind As System.Windows.Forms.Label
    Friend WithEvents txtBooktofind As System.Windows.Forms.TextBox
    Friend WithEvents btnBooktofind As System.Windows.Forms.Button
    Friend WithEvents btnFindifthere As System.Windows.Forms.Button
End Class
