''' <summary>
''' Drives the FastFood form as the program starts it: shown, clicked with PerformClick, read from
''' its text boxes.
''' </summary>
Public Class FastFoodTests
    Implements IDisposable

    ''' <summary>
    ''' Lower-case item names from which control names are built, such as "btn" &amp; item &amp;
    ''' "plus", "btn" &amp; item &amp; "minus" and "txtbox" &amp; item.
    ''' </summary>
    Private ReadOnly Items As String() = {"sandwich", "burger", "pizza", "fries", "hotdog", "popcorn", "water", "coffee"}
    ''' <summary>
    ''' xUnit creates a new class instance for each test, so each test starts from its own fresh
    ''' form, and Dispose closes it.
    ''' </summary>
    Private ReadOnly form As New Fast_Food.FastFood()

    Public Sub New()
        ' The form is shown so that its buttons can be selected, since PerformClick raises Click
        ' only on a button that can be selected.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    Private Sub Click(button As String, Optional times As Integer = 1)
        For i = 1 To times
            ' The button is looked up by Name among the form's top-level controls.
            CType(form.Controls(button), Button).PerformClick()
        Next
    End Sub

    Private Function Box(item As String) As String
        Return form.Controls("txtbox" & item).Text
    End Function

    ' Clicks Print Receipt and closes the modal message box from a timer; returns its caption
    ' and text.
    Private Function Receipt() As String()
        Dim shown As String() = Nothing
        ' The receipt message box is modal, so the Click call below does not return until it
        ' closes. Its message loop still dispatches this timer's ticks, which lets the handler
        ' find and close it.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If open IsNot form Then
                        ' The timer is stopped before closing so the box is read only once.
                        timer.Stop()
                        ' Stores the caption, then reads the message text from the dialog's
                        ' private msgbox_text field by reflection.
                        shown = {open.Text, open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open)}
                        open.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Click("btnreceipt")
        timer.Dispose()
        ' Stays Nothing if no other form opened during the click.
        Return shown
    End Function

    <Fact>
    Sub PlusAndMinusChangeEachQuantityAndStopAtZero()
        For Each item In Items
            Click("btn" & item & "plus", 2)
            Assert.Equal("2", Box(item))
            Click("btn" & item & "minus")
            Assert.Equal("1", Box(item))
            ' Two minus clicks from 1 leave 0, so a quantity does not go below zero.
            Click("btn" & item & "minus", 2)
            Assert.Equal("0", Box(item))
        Next
    End Sub

    <Fact>
    Sub PlaceOrderWritesTheTotal()
        Click("btnsandwichplus", 2)
        Click("btnwaterplus")
        Click("btnplace")
        ' Two sandwiches at 3000 plus one water at 500 give 6500.
        Assert.Equal("6500 IQD", form.Controls("txtboxtotal").Text)
    End Sub

    <Fact>
    Sub PlaceOrderPricesEveryItem()
        For Each item In Items
            Click("btn" & item & "plus")
        Next
        Click("btnplace")
        ' One of each item sums to 23000.
        Assert.Equal("23000 IQD", form.Controls("txtboxtotal").Text)
    End Sub

    <Fact>
    Sub ClearFormResetsQuantitiesTotalAndReceipt()
        For Each item In Items
            Click("btn" & item & "plus", 3)
        Next
        Click("btnplace")
        Click("btnclear")
        For Each item In Items
            Assert.Equal("0", Box(item))
        Next
        Assert.Equal("0", form.Controls("txtboxtotal").Text)
        ' After clearing, the receipt total reads "Total Costs: 0" with no IQD suffix.
        Assert.Equal("Sandwiches: 0 IQD" & vbCrLf & "Burgers: 0 IQD" & vbCrLf & "Pizzas: 0 IQD" & vbCrLf &
                     "Fries: 0 IQD" & vbCrLf & "HotDogs: 0 IQD" & vbCrLf & "Popcorns: 0 IQD" & vbCrLf &
                     "Water: 0 IQD" & vbCrLf & "Coffee: 0 IQD" & vbCrLf & "Total Costs: 0", Receipt()(1))
    End Sub

    <Fact>
    Sub PrintReceiptShowsLineTotalsAndTotal()
        Click("btnsandwichplus", 2)
        Click("btnburgerplus")
        Click("btncoffeeplus", 3)
        Click("btnplace")
        Dim shown = Receipt()
        Assert.Equal("Receipt", shown(0))
        ' 2 × 3000 + 4500 + 3 × 1000 = 13500, with unordered items listed at 0.
        Assert.Equal("Sandwiches: 6000 IQD" & vbCrLf & "Burgers: 4500 IQD" & vbCrLf & "Pizzas: 0 IQD" & vbCrLf &
                     "Fries: 0 IQD" & vbCrLf & "HotDogs: 0 IQD" & vbCrLf & "Popcorns: 0 IQD" & vbCrLf &
                     "Water: 0 IQD" & vbCrLf & "Coffee: 3000 IQD" & vbCrLf & "Total Costs: 13500 IQD", shown(1))
    End Sub
End Class
