<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FastFood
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FastFood))
        Me.lblheader = New System.Windows.Forms.Label()
        Me.lblsandwich = New System.Windows.Forms.Label()
        Me.lblburger = New System.Windows.Forms.Label()
        Me.lblpizza = New System.Windows.Forms.Label()
        Me.lblfries = New System.Windows.Forms.Label()
        Me.lblhotdog = New System.Windows.Forms.Label()
        Me.lblpopcorn = New System.Windows.Forms.Label()
        Me.lblwater = New System.Windows.Forms.Label()
        Me.lblcoffee = New System.Windows.Forms.Label()
        Me.btnsandwichminus = New System.Windows.Forms.Button()
        Me.btnsandwichplus = New System.Windows.Forms.Button()
        Me.txtboxsandwich = New System.Windows.Forms.TextBox()
        Me.txtboxburger = New System.Windows.Forms.TextBox()
        Me.txtboxpizza = New System.Windows.Forms.TextBox()
        Me.txtboxfries = New System.Windows.Forms.TextBox()
        Me.txtboxhotdog = New System.Windows.Forms.TextBox()
        Me.txtboxpopcorn = New System.Windows.Forms.TextBox()
        Me.txtboxwater = New System.Windows.Forms.TextBox()
        Me.txtboxcoffee = New System.Windows.Forms.TextBox()
        Me.btnburgerplus = New System.Windows.Forms.Button()
        Me.btnpizzaplus = New System.Windows.Forms.Button()
        Me.btnfriesplus = New System.Windows.Forms.Button()
        Me.btnhotdogplus = New System.Windows.Forms.Button()
        Me.btnpopcornplus = New System.Windows.Forms.Button()
        Me.btnwaterplus = New System.Windows.Forms.Button()
        Me.btncoffeeplus = New System.Windows.Forms.Button()
        Me.btnburgerminus = New System.Windows.Forms.Button()
        Me.btnpizzaminus = New System.Windows.Forms.Button()
        Me.btnfriesminus = New System.Windows.Forms.Button()
        Me.btnhotdogminus = New System.Windows.Forms.Button()
        Me.btnpopcornminus = New System.Windows.Forms.Button()
        Me.btnwaterminus = New System.Windows.Forms.Button()
        Me.btncoffeeminus = New System.Windows.Forms.Button()
        Me.btnclear = New System.Windows.Forms.Button()
        Me.btnplace = New System.Windows.Forms.Button()
        Me.txtboxtotal = New System.Windows.Forms.TextBox()
        Me.lbltotal = New System.Windows.Forms.Label()
        Me.btnreceipt = New System.Windows.Forms.Button()
        Me.tlttip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'lblheader
        '
        Me.lblheader.AutoSize = True
        Me.lblheader.Font = New System.Drawing.Font("Impact", 30.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblheader.ForeColor = System.Drawing.Color.Maroon
        Me.lblheader.Location = New System.Drawing.Point(10, 9)
        Me.lblheader.Name = "lblheader"
        Me.lblheader.Size = New System.Drawing.Size(358, 48)
        Me.lblheader.TabIndex = 0
        Me.lblheader.Text = "Fast Food Resturant"
        '
        'lblsandwich
        '
        Me.lblsandwich.AutoSize = True
        Me.lblsandwich.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsandwich.Location = New System.Drawing.Point(19, 138)
        Me.lblsandwich.Name = "lblsandwich"
        Me.lblsandwich.Size = New System.Drawing.Size(127, 16)
        Me.lblsandwich.TabIndex = 1
        Me.lblsandwich.Text = "Sandwich - 3000IQD"
        '
        'lblburger
        '
        Me.lblburger.AutoSize = True
        Me.lblburger.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblburger.Location = New System.Drawing.Point(19, 186)
        Me.lblburger.Name = "lblburger"
        Me.lblburger.Size = New System.Drawing.Size(109, 16)
        Me.lblburger.TabIndex = 2
        Me.lblburger.Text = "Burger - 4500IQD"
        '
        'lblpizza
        '
        Me.lblpizza.AutoSize = True
        Me.lblpizza.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpizza.Location = New System.Drawing.Point(19, 239)
        Me.lblpizza.Name = "lblpizza"
        Me.lblpizza.Size = New System.Drawing.Size(101, 16)
        Me.lblpizza.TabIndex = 3
        Me.lblpizza.Text = "Pizza - 6000IQD"
        '
        'lblfries
        '
        Me.lblfries.AutoSize = True
        Me.lblfries.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfries.Location = New System.Drawing.Point(19, 293)
        Me.lblfries.Name = "lblfries"
        Me.lblfries.Size = New System.Drawing.Size(99, 16)
        Me.lblfries.TabIndex = 4
        Me.lblfries.Text = "Fries - 2000IQD"
        '
        'lblhotdog
        '
        Me.lblhotdog.AutoSize = True
        Me.lblhotdog.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhotdog.Location = New System.Drawing.Point(19, 346)
        Me.lblhotdog.Name = "lblhotdog"
        Me.lblhotdog.Size = New System.Drawing.Size(116, 16)
        Me.lblhotdog.TabIndex = 5
        Me.lblhotdog.Text = "HotDog - 5000IQD"
        '
        'lblpopcorn
        '
        Me.lblpopcorn.AutoSize = True
        Me.lblpopcorn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpopcorn.Location = New System.Drawing.Point(19, 401)
        Me.lblpopcorn.Name = "lblpopcorn"
        Me.lblpopcorn.Size = New System.Drawing.Size(122, 16)
        Me.lblpopcorn.TabIndex = 6
        Me.lblpopcorn.Text = "PopCorn - 1000IQD"
        '
        'lblwater
        '
        Me.lblwater.AutoSize = True
        Me.lblwater.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwater.Location = New System.Drawing.Point(19, 451)
        Me.lblwater.Name = "lblwater"
        Me.lblwater.Size = New System.Drawing.Size(98, 16)
        Me.lblwater.TabIndex = 7
        Me.lblwater.Text = "Water - 500IQD"
        '
        'lblcoffee
        '
        Me.lblcoffee.AutoSize = True
        Me.lblcoffee.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcoffee.Location = New System.Drawing.Point(19, 504)
        Me.lblcoffee.Name = "lblcoffee"
        Me.lblcoffee.Size = New System.Drawing.Size(108, 16)
        Me.lblcoffee.TabIndex = 8
        Me.lblcoffee.Text = "Coffee - 1000IQD"
        '
        'btnsandwichminus
        '
        Me.btnsandwichminus.Location = New System.Drawing.Point(252, 132)
        Me.btnsandwichminus.Name = "btnsandwichminus"
        Me.btnsandwichminus.Size = New System.Drawing.Size(23, 23)
        Me.btnsandwichminus.TabIndex = 9
        Me.btnsandwichminus.Text = "-"
        Me.btnsandwichminus.UseVisualStyleBackColor = True
        '
        'btnsandwichplus
        '
        Me.btnsandwichplus.Location = New System.Drawing.Point(386, 132)
        Me.btnsandwichplus.Name = "btnsandwichplus"
        Me.btnsandwichplus.Size = New System.Drawing.Size(23, 23)
        Me.btnsandwichplus.TabIndex = 10
        Me.btnsandwichplus.Text = "+"
        Me.btnsandwichplus.UseVisualStyleBackColor = True
        '
        'txtboxsandwich
        '
        Me.txtboxsandwich.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxsandwich.Location = New System.Drawing.Point(280, 132)
        Me.txtboxsandwich.Name = "txtboxsandwich"
        Me.txtboxsandwich.Size = New System.Drawing.Size(100, 22)
        Me.txtboxsandwich.TabIndex = 11
        Me.txtboxsandwich.Text = "0"
        Me.txtboxsandwich.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtboxburger
        '
        Me.txtboxburger.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxburger.Location = New System.Drawing.Point(280, 180)
        Me.txtboxburger.Name = "txtboxburger"
        Me.txtboxburger.Size = New System.Drawing.Size(100, 22)
        Me.txtboxburger.TabIndex = 12
        Me.txtboxburger.Text = "0"
        Me.txtboxburger.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtboxpizza
        '
        Me.txtboxpizza.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxpizza.Location = New System.Drawing.Point(280, 233)
        Me.txtboxpizza.Name = "txtboxpizza"
        Me.txtboxpizza.Size = New System.Drawing.Size(100, 22)
        Me.txtboxpizza.TabIndex = 13
        Me.txtboxpizza.Text = "0"
        Me.txtboxpizza.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtboxfries
        '
        Me.txtboxfries.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxfries.Location = New System.Drawing.Point(280, 287)
        Me.txtboxfries.Name = "txtboxfries"
        Me.txtboxfries.Size = New System.Drawing.Size(100, 22)
        Me.txtboxfries.TabIndex = 14
        Me.txtboxfries.Text = "0"
        Me.txtboxfries.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtboxhotdog
        '
        Me.txtboxhotdog.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxhotdog.Location = New System.Drawing.Point(280, 340)
        Me.txtboxhotdog.Name = "txtboxhotdog"
        Me.txtboxhotdog.Size = New System.Drawing.Size(100, 22)
        Me.txtboxhotdog.TabIndex = 15
        Me.txtboxhotdog.Text = "0"
        Me.txtboxhotdog.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtboxpopcorn
        '
        Me.txtboxpopcorn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxpopcorn.Location = New System.Drawing.Point(280, 395)
        Me.txtboxpopcorn.Name = "txtboxpopcorn"
        Me.txtboxpopcorn.Size = New System.Drawing.Size(100, 22)
        Me.txtboxpopcorn.TabIndex = 16
        Me.txtboxpopcorn.Text = "0"
        Me.txtboxpopcorn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtboxwater
        '
        Me.txtboxwater.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxwater.Location = New System.Drawing.Point(280, 445)
        Me.txtboxwater.Name = "txtboxwater"
        Me.txtboxwater.Size = New System.Drawing.Size(100, 22)
        Me.txtboxwater.TabIndex = 17
        Me.txtboxwater.Text = "0"
        Me.txtboxwater.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtboxcoffee
        '
        Me.txtboxcoffee.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxcoffee.Location = New System.Drawing.Point(280, 498)
        Me.txtboxcoffee.Name = "txtboxcoffee"
        Me.txtboxcoffee.Size = New System.Drawing.Size(100, 22)
        Me.txtboxcoffee.TabIndex = 18
        Me.txtboxcoffee.Text = "0"
        Me.txtboxcoffee.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnburgerplus
        '
        Me.btnburgerplus.Location = New System.Drawing.Point(386, 179)
        Me.btnburgerplus.Name = "btnburgerplus"
        Me.btnburgerplus.Size = New System.Drawing.Size(23, 23)
        Me.btnburgerplus.TabIndex = 19
        Me.btnburgerplus.Text = "+"
        Me.btnburgerplus.UseVisualStyleBackColor = True
        '
        'btnpizzaplus
        '
        Me.btnpizzaplus.Location = New System.Drawing.Point(386, 232)
        Me.btnpizzaplus.Name = "btnpizzaplus"
        Me.btnpizzaplus.Size = New System.Drawing.Size(23, 23)
        Me.btnpizzaplus.TabIndex = 20
        Me.btnpizzaplus.Text = "+"
        Me.btnpizzaplus.UseVisualStyleBackColor = True
        '
        'btnfriesplus
        '
        Me.btnfriesplus.Location = New System.Drawing.Point(386, 286)
        Me.btnfriesplus.Name = "btnfriesplus"
        Me.btnfriesplus.Size = New System.Drawing.Size(23, 23)
        Me.btnfriesplus.TabIndex = 21
        Me.btnfriesplus.Text = "+"
        Me.btnfriesplus.UseVisualStyleBackColor = True
        '
        'btnhotdogplus
        '
        Me.btnhotdogplus.Location = New System.Drawing.Point(386, 339)
        Me.btnhotdogplus.Name = "btnhotdogplus"
        Me.btnhotdogplus.Size = New System.Drawing.Size(23, 23)
        Me.btnhotdogplus.TabIndex = 22
        Me.btnhotdogplus.Text = "+"
        Me.btnhotdogplus.UseVisualStyleBackColor = True
        '
        'btnpopcornplus
        '
        Me.btnpopcornplus.Location = New System.Drawing.Point(386, 394)
        Me.btnpopcornplus.Name = "btnpopcornplus"
        Me.btnpopcornplus.Size = New System.Drawing.Size(23, 23)
        Me.btnpopcornplus.TabIndex = 23
        Me.btnpopcornplus.Text = "+"
        Me.btnpopcornplus.UseVisualStyleBackColor = True
        '
        'btnwaterplus
        '
        Me.btnwaterplus.Location = New System.Drawing.Point(386, 444)
        Me.btnwaterplus.Name = "btnwaterplus"
        Me.btnwaterplus.Size = New System.Drawing.Size(23, 23)
        Me.btnwaterplus.TabIndex = 24
        Me.btnwaterplus.Text = "+"
        Me.btnwaterplus.UseVisualStyleBackColor = True
        '
        'btncoffeeplus
        '
        Me.btncoffeeplus.Location = New System.Drawing.Point(386, 497)
        Me.btncoffeeplus.Name = "btncoffeeplus"
        Me.btncoffeeplus.Size = New System.Drawing.Size(23, 23)
        Me.btncoffeeplus.TabIndex = 25
        Me.btncoffeeplus.Text = "+"
        Me.btncoffeeplus.UseVisualStyleBackColor = True
        '
        'btnburgerminus
        '
        Me.btnburgerminus.Location = New System.Drawing.Point(252, 179)
        Me.btnburgerminus.Name = "btnburgerminus"
        Me.btnburgerminus.Size = New System.Drawing.Size(23, 23)
        Me.btnburgerminus.TabIndex = 26
        Me.btnburgerminus.Text = "-"
        Me.btnburgerminus.UseVisualStyleBackColor = True
        '
        'btnpizzaminus
        '
        Me.btnpizzaminus.Location = New System.Drawing.Point(252, 232)
        Me.btnpizzaminus.Name = "btnpizzaminus"
        Me.btnpizzaminus.Size = New System.Drawing.Size(23, 23)
        Me.btnpizzaminus.TabIndex = 27
        Me.btnpizzaminus.Text = "-"
        Me.btnpizzaminus.UseVisualStyleBackColor = True
        '
        'btnfriesminus
        '
        Me.btnfriesminus.Location = New System.Drawing.Point(252, 286)
        Me.btnfriesminus.Name = "btnfriesminus"
        Me.btnfriesminus.Size = New System.Drawing.Size(23, 23)
        Me.btnfriesminus.TabIndex = 28
        Me.btnfriesminus.Text = "-"
        Me.btnfriesminus.UseVisualStyleBackColor = True
        '
        'btnhotdogminus
        '
        Me.btnhotdogminus.Location = New System.Drawing.Point(252, 339)
        Me.btnhotdogminus.Name = "btnhotdogminus"
        Me.btnhotdogminus.Size = New System.Drawing.Size(23, 23)
        Me.btnhotdogminus.TabIndex = 29
        Me.btnhotdogminus.Text = "-"
        Me.btnhotdogminus.UseVisualStyleBackColor = True
        '
        'btnpopcornminus
        '
        Me.btnpopcornminus.Location = New System.Drawing.Point(252, 395)
        Me.btnpopcornminus.Name = "btnpopcornminus"
        Me.btnpopcornminus.Size = New System.Drawing.Size(23, 23)
        Me.btnpopcornminus.TabIndex = 30
        Me.btnpopcornminus.Text = "-"
        Me.btnpopcornminus.UseVisualStyleBackColor = True
        '
        'btnwaterminus
        '
        Me.btnwaterminus.Location = New System.Drawing.Point(252, 444)
        Me.btnwaterminus.Name = "btnwaterminus"
        Me.btnwaterminus.Size = New System.Drawing.Size(23, 23)
        Me.btnwaterminus.TabIndex = 31
        Me.btnwaterminus.Text = "-"
        Me.btnwaterminus.UseVisualStyleBackColor = True
        '
        'btncoffeeminus
        '
        Me.btncoffeeminus.Location = New System.Drawing.Point(252, 498)
        Me.btncoffeeminus.Name = "btncoffeeminus"
        Me.btncoffeeminus.Size = New System.Drawing.Size(23, 23)
        Me.btncoffeeminus.TabIndex = 32
        Me.btncoffeeminus.Text = "-"
        Me.btncoffeeminus.UseVisualStyleBackColor = True
        '
        'btnclear
        '
        Me.btnclear.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.btnclear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnclear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclear.Location = New System.Drawing.Point(18, 539)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(123, 32)
        Me.btnclear.TabIndex = 33
        Me.btnclear.Text = "Clear Form"
        Me.tlttip.SetToolTip(Me.btnclear, "Click to reset the form")
        Me.btnclear.UseVisualStyleBackColor = False
        '
        'btnplace
        '
        Me.btnplace.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.btnplace.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnplace.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnplace.Location = New System.Drawing.Point(269, 539)
        Me.btnplace.Name = "btnplace"
        Me.btnplace.Size = New System.Drawing.Size(140, 32)
        Me.btnplace.TabIndex = 34
        Me.btnplace.Text = "Place Order"
        Me.tlttip.SetToolTip(Me.btnplace, "Click to get the total price")
        Me.btnplace.UseVisualStyleBackColor = False
        '
        'txtboxtotal
        '
        Me.txtboxtotal.Enabled = False
        Me.txtboxtotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxtotal.Location = New System.Drawing.Point(269, 583)
        Me.txtboxtotal.Name = "txtboxtotal"
        Me.txtboxtotal.ReadOnly = True
        Me.txtboxtotal.Size = New System.Drawing.Size(140, 22)
        Me.txtboxtotal.TabIndex = 35
        Me.txtboxtotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbltotal
        '
        Me.lbltotal.AutoSize = True
        Me.lbltotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotal.Location = New System.Drawing.Point(19, 583)
        Me.lbltotal.Name = "lbltotal"
        Me.lbltotal.Size = New System.Drawing.Size(44, 16)
        Me.lbltotal.TabIndex = 36
        Me.lbltotal.Text = "Total"
        '
        'btnreceipt
        '
        Me.btnreceipt.BackColor = System.Drawing.Color.DarkOrchid
        Me.btnreceipt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnreceipt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnreceipt.Location = New System.Drawing.Point(269, 616)
        Me.btnreceipt.Name = "btnreceipt"
        Me.btnreceipt.Size = New System.Drawing.Size(140, 32)
        Me.btnreceipt.TabIndex = 37
        Me.btnreceipt.Text = "Print Receipt"
        Me.tlttip.SetToolTip(Me.btnreceipt, "Click To Display A Receipt")
        Me.btnreceipt.UseVisualStyleBackColor = False
        '
        'FastFood
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.BurlyWood
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(430, 655)
        Me.Controls.Add(Me.btnreceipt)
        Me.Controls.Add(Me.lbltotal)
        Me.Controls.Add(Me.txtboxtotal)
        Me.Controls.Add(Me.btnplace)
        Me.Controls.Add(Me.btnclear)
        Me.Controls.Add(Me.btncoffeeminus)
        Me.Controls.Add(Me.btnwaterminus)
        Me.Controls.Add(Me.btnpopcornminus)
        Me.Controls.Add(Me.btnhotdogminus)
        Me.Controls.Add(Me.btnfriesminus)
        Me.Controls.Add(Me.btnpizzaminus)
        Me.Controls.Add(Me.btnburgerminus)
        Me.Controls.Add(Me.btncoffeeplus)
        Me.Controls.Add(Me.btnwaterplus)
        Me.Controls.Add(Me.btnpopcornplus)
        Me.Controls.Add(Me.btnhotdogplus)
        Me.Controls.Add(Me.btnfriesplus)
        Me.Controls.Add(Me.btnpizzaplus)
        Me.Controls.Add(Me.btnburgerplus)
        Me.Controls.Add(Me.txtboxcoffee)
        Me.Controls.Add(Me.txtboxwater)
        Me.Controls.Add(Me.txtboxpopcorn)
        Me.Controls.Add(Me.txtboxhotdog)
        Me.Controls.Add(Me.txtboxfries)
        Me.Controls.Add(Me.txtboxpizza)
        Me.Controls.Add(Me.txtboxburger)
        Me.Controls.Add(Me.txtboxsandwich)
        Me.Controls.Add(Me.btnsandwichplus)
        Me.Controls.Add(Me.btnsandwichminus)
        Me.Controls.Add(Me.lblcoffee)
        Me.Controls.Add(Me.lblwater)
        Me.Controls.Add(Me.lblpopcorn)
        Me.Controls.Add(Me.lblhotdog)
        Me.Controls.Add(Me.lblfries)
        Me.Controls.Add(Me.lblpizza)
        Me.Controls.Add(Me.lblburger)
        Me.Controls.Add(Me.lblsandwich)
        Me.Controls.Add(Me.lblheader)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Name = "FastFood"
        Me.Text = "Form Fast Food"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblheader As System.Windows.Forms.Label
    Friend WithEvents lblsandwich As System.Windows.Forms.Label
    Friend WithEvents lblburger As System.Windows.Forms.Label
    Friend WithEvents lblpizza As System.Windows.Forms.Label
    Friend WithEvents lblfries As System.Windows.Forms.Label
    Friend WithEvents lblhotdog As System.Windows.Forms.Label
    Friend WithEvents lblpopcorn As System.Windows.Forms.Label
    Friend WithEvents lblwater As System.Windows.Forms.Label
    Friend WithEvents lblcoffee As System.Windows.Forms.Label
    Friend WithEvents btnsandwichminus As System.Windows.Forms.Button
    Friend WithEvents btnsandwichplus As System.Windows.Forms.Button
    Friend WithEvents txtboxsandwich As System.Windows.Forms.TextBox
    Friend WithEvents txtboxburger As System.Windows.Forms.TextBox
    Friend WithEvents txtboxpizza As System.Windows.Forms.TextBox
    Friend WithEvents txtboxfries As System.Windows.Forms.TextBox
    Friend WithEvents txtboxhotdog As System.Windows.Forms.TextBox
    Friend WithEvents txtboxpopcorn As System.Windows.Forms.TextBox
    Friend WithEvents txtboxwater As System.Windows.Forms.TextBox
    Friend WithEvents txtboxcoffee As System.Windows.Forms.TextBox
    Friend WithEvents btnburgerplus As System.Windows.Forms.Button
    Friend WithEvents btnpizzaplus As System.Windows.Forms.Button
    Friend WithEvents btnfriesplus As System.Windows.Forms.Button
    Friend WithEvents btnhotdogplus As System.Windows.Forms.Button
    Friend WithEvents btnpopcornplus As System.Windows.Forms.Button
    Friend WithEvents btnwaterplus As System.Windows.Forms.Button
    Friend WithEvents btncoffeeplus As System.Windows.Forms.Button
    Friend WithEvents btnburgerminus As System.Windows.Forms.Button
    Friend WithEvents btnpizzaminus As System.Windows.Forms.Button
    Friend WithEvents btnfriesminus As System.Windows.Forms.Button
    Friend WithEvents btnhotdogminus As System.Windows.Forms.Button
    Friend WithEvents btnpopcornminus As System.Windows.Forms.Button
    Friend WithEvents btnwaterminus As System.Windows.Forms.Button
    Friend WithEvents btncoffeeminus As System.Windows.Forms.Button
    Friend WithEvents btnclear As System.Windows.Forms.Button
    Friend WithEvents btnplace As System.Windows.Forms.Button
    Friend WithEvents txtboxtotal As System.Windows.Forms.TextBox
    Friend WithEvents lbltotal As System.Windows.Forms.Label
    Friend WithEvents btnreceipt As System.Windows.Forms.Button
    Friend WithEvents tlttip As System.Windows.Forms.ToolTip

End Class
