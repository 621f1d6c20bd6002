''' <summary>
''' Runs a food-ordering form. Each item's quantity is kept as text in its own text box, and the
''' plus and minus buttons change it through Visual Basic's implicit string-to-number conversion,
''' with minus held at zero. The place button multiplies each quantity by a fixed unit price, keeps
''' the per-item costs in the class fields and writes their sum to the total box. The receipt button
''' only reads those fields and the total box, so it shows the last placed order rather than the
''' current quantities. The clear button resets the boxes and fields to zero.
''' </summary>
Public Class FastFood
    ''' <summary>
    ''' Per-item cost of the last placed order, in IQD. Only btnplace_Click writes these and
    ''' btnclear_Click zeroes them, so they stay zero until an order is placed.
    ''' </summary>
    Dim sandwich, burger, pizza, fries, hotdog, popcorn, water, coffee As Decimal
    ''' <summary>
    ''' Copy of the total box text taken when the receipt opens. It ends in " IQD" after a placed
    ''' order but is a bare "0" after clearing.
    ''' </summary>
    Dim total As String
    ''' <summary>
    ''' The load, label-click and tooltip handlers are empty and do nothing.
    ''' </summary>
    Private Sub FastFood_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub lblheader_Click(sender As Object, e As EventArgs) Handles lblheader.Click

    End Sub

    Private Sub lblburger_Click(sender As Object, e As EventArgs) Handles lblburger.Click

    End Sub

    ''' <summary>
    ''' The handler decrements first and clamps after, so from 0 the box briefly holds -1 and is set
    ''' back to 0, and a count never stays negative.
    ''' </summary>
    Private Sub btnsandwichminus_Click(sender As Object, e As EventArgs) Handles btnsandwichminus.Click
        ' The text is converted to a number, decremented and written back as text. Empty or
        ' non-numeric text makes the conversion throw.
        txtboxsandwich.Text -= 1
        If txtboxsandwich.Text <= 0 Then
            txtboxsandwich.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Plus has no upper limit on the count.
    ''' </summary>
    Private Sub btnsandwichplus_Click(sender As Object, e As EventArgs) Handles btnsandwichplus.Click
        txtboxsandwich.Text += 1
    End Sub

    Private Sub btnburgerplus_Click(sender As Object, e As EventArgs) Handles btnburgerplus.Click
        txtboxburger.Text += 1
    End Sub

    Private Sub btnburgerminus_Click(sender As Object, e As EventArgs) Handles btnburgerminus.Click
        txtboxburger.Text -= 1
        If txtboxburger.Text <= 0 Then
            txtboxburger.Text = 0
        End If
    End Sub

    Private Sub btnpizzaplus_Click(sender As Object, e As EventArgs) Handles btnpizzaplus.Click
        txtboxpizza.Text += 1
    End Sub

    Private Sub btnpizzaminus_Click(sender As Object, e As EventArgs) Handles btnpizzaminus.Click
        txtboxpizza.Text -= 1
        If txtboxpizza.Text <= 0 Then
            txtboxpizza.Text = 0
        End If
    End Sub

    Private Sub btnfriesplus_Click(sender As Object, e As EventArgs) Handles btnfriesplus.Click
        txtboxfries.Text += 1
    End Sub

    Private Sub btnfriesminus_Click(sender As Object, e As EventArgs) Handles btnfriesminus.Click
        txtboxfries.Text -= 1
        If txtboxfries.Text <= 0 Then
            txtboxfries.Text = 0
        End If
    End Sub

    Private Sub btnhotdogplus_Click(sender As Object, e As EventArgs) Handles btnhotdogplus.Click
        txtboxhotdog.Text += 1
    End Sub

    Private Sub btnhotdogminus_Click(sender As Object, e As EventArgs) Handles btnhotdogminus.Click
        txtboxhotdog.Text -= 1
        If txtboxhotdog.Text <= 0 Then
            txtboxhotdog.Text = 0
        End If
    End Sub

    Private Sub btnpopcornplus_Click(sender As Object, e As EventArgs) Handles btnpopcornplus.Click
        txtboxpopcorn.Text += 1
    End Sub

    Private Sub btnpopcornminus_Click(sender As Object, e As EventArgs) Handles btnpopcornminus.Click
        txtboxpopcorn.Text -= 1
        If txtboxpopcorn.Text <= 0 Then
            txtboxpopcorn.Text = 0
        End If
    End Sub

    Private Sub btnwaterplus_Click(sender As Object, e As EventArgs) Handles btnwaterplus.Click
        txtboxwater.Text += 1
    End Sub

    Private Sub btnwaterminus_Click(sender As Object, e As EventArgs) Handles btnwaterminus.Click
        txtboxwater.Text -= 1
        If txtboxwater.Text <= 0 Then
            txtboxwater.Text = 0
        End If
    End Sub

    Private Sub btncoffeeplus_Click(sender As Object, e As EventArgs) Handles btncoffeeplus.Click
        txtboxcoffee.Text += 1
    End Sub

    Private Sub btncoffeeminus_Click(sender As Object, e As EventArgs) Handles btncoffeeminus.Click
        txtboxcoffee.Text -= 1
        If txtboxcoffee.Text <= 0 Then
            txtboxcoffee.Text = 0
        End If
    End Sub

    Private Sub btnplace_Click(sender As Object, e As EventArgs) Handles btnplace.Click
        ' The quantity text is converted and multiplied by the unit price. For example, 2
        ' sandwiches and 1 coffee give 6000 plus 1000, so the total box reads 7000 IQD.
        sandwich = txtboxsandwich.Text * 3000
        burger = txtboxburger.Text * 4500
        pizza = txtboxpizza.Text * 6000
        fries = txtboxfries.Text * 2000
        hotdog = txtboxhotdog.Text * 5000
        popcorn = txtboxpopcorn.Text * 1000
        water = txtboxwater.Text * 500
        coffee = txtboxcoffee.Text * 1000
        ' The "0" format rounds the sum to a whole number with no group separators before the
        ' currency suffix is appended.
        txtboxtotal.Text = Format(sandwich + burger + pizza + fries + hotdog + popcorn + water + coffee, "0") & " IQD"
    End Sub

    Private Sub btnclear_Click(sender As Object, e As EventArgs) Handles btnclear.Click
        txtboxsandwich.Text = "0"
        txtboxburger.Text = "0"
        txtboxpizza.Text = "0"
        txtboxfries.Text = "0"
        txtboxhotdog.Text = "0"
        txtboxpopcorn.Text = "0"
        txtboxwater.Text = "0"
        txtboxcoffee.Text = "0"
        txtboxtotal.Text = "0"
        ' Assigning Nothing to a Decimal gives 0, so a receipt opened right after clearing lists
        ' every item at 0 IQD.
        sandwich = Nothing
        burger = Nothing
        pizza = Nothing
        fries = Nothing
        hotdog = Nothing
        popcorn = Nothing
        water = Nothing
        coffee = Nothing
        total = "0"
    End Sub

    ''' <summary>
    ''' Shows what the last place click stored. Quantities changed since then appear only after
    ''' place is clicked again.
    ''' </summary>
    Private Sub btnreceipt_Click(sender As Object, e As EventArgs) Handles btnreceipt.Click
        total = txtboxtotal.Text
        MessageBox.Show("Sandwiches: " & sandwich _
                & " IQD" & vbCrLf & "Burgers: " & burger _
                & " IQD" & vbCrLf & "Pizzas: " & pizza _
                & " IQD" & vbCrLf & "Fries: " & fries _
                & " IQD" & vbCrLf & "HotDogs: " & hotdog _
                & " IQD" & vbCrLf & "Popcorns: " & popcorn _
                & " IQD" & vbCrLf & "Water: " & water _
                & " IQD" & vbCrLf & "Coffee: " & coffee _
                & " IQD" & vbCrLf & "Total Costs: " & total, "Receipt",
                MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub tlttip_Popup(ByVal sender As Object, ByVal e As PopupEventArgs) Handles tlttip.Popup

    End Sub
End Class
