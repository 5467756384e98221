''' <summary>
''' Keeps a running shopping list on a form: each click of the register button adds the typed name
''' and price, redraws the rows, totals the prices and compares the total with the estimated cost.
''' The items live in an ArrayList held in the list view's Tag, created on first use, so each redraw
''' rebuilds every row from that one list.
''' </summary>
Public Class ShoppingMemoForm

	Private Sub RegistButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistButton.Click

		Dim shoppingData As ShoppingMemo.Libraries.ShoppingData
		With shoppingData
			.ItemName = GetItemName()
			.ItemPrice = GetItemPrice()
		End With
		' This is the list stored in the Tag itself, so Add changes the kept list and SetItemList
		' only redraws it.
		Dim itemList As ArrayList = GetItemList()
		itemList.Add(shoppingData)
		SetItemList(itemList)

		Dim shoppingTotalizer As New ShoppingMemo.Libraries.ShoppingTotalizer
		Dim totalPrice As Integer
		Try
			totalPrice = shoppingTotalizer.Totalize(itemList)
		Catch ex As OverflowException
			' A total past the Integer range cannot be kept, so the item is taken back out.
			itemList.RemoveAt(itemList.Count - 1)
			SetItemList(itemList)
			Return
		End Try
		SetTotalPrice(totalPrice)

		Dim shoppingDecider As New ShoppingMemo.Libraries.ShoppingDecider
		Dim estimatedCost As Integer = GetEstimatedCost()
		Dim isSurplus As Boolean = shoppingDecider.Decide(estimatedCost, totalPrice)
		SetSufficiency(isSurplus)

	End Sub

	Private Function GetItemName() As String
		Return ItemNameTextBox.Text
	End Function

	Private Function GetItemPrice() As Integer
		' The box's Maximum keeps the value within the Integer range for CInt.
		Return CInt(ItemPriceNumericUpDown.Value)
	End Function

	Private Function GetItemList() As ArrayList

		' A missing Tag, as on the first click, or one of another type is replaced by a new empty
		' list.
		If IsNothing(ShoppingItemListView.Tag) Or _
			Not TypeOf ShoppingItemListView.Tag Is ArrayList Then
			ShoppingItemListView.Tag = New ArrayList
		End If

		Return CType(ShoppingItemListView.Tag, ArrayList)

	End Function

	Private Sub SetItemList(ByVal itemList As ArrayList)

		' Rows are cleared first so that a full rebuild leaves no duplicates.
		ShoppingItemListView.Items.Clear()

		Dim shoppingData As Libraries.ShoppingData

		For Each shoppingData In itemList

			Dim listViewItem As New ListViewItem(shoppingData.ItemName)
			listViewItem.SubItems.Add(CStr(shoppingData.ItemPrice))
			ShoppingItemListView.Items.Add(listViewItem)

		Next

	End Sub

	Private Function GetEstimatedCost() As Integer
		' Any budget past the Integer range covers every total, as Integer.MaxValue does.
		Return CInt(Math.Min(EstimatedCostNumericUpDown.Value, Integer.MaxValue))
	End Function

	Private Sub SetTotalPrice(ByVal totalPrice As Integer)
		TotalFieldLabel.Text = CStr(totalPrice)
	End Sub

	Private Sub SetSufficiency(ByVal isSurplus As Boolean)
		' The label shows only when the decider returns False.
		IsSurplusFieldLabel.Visible = Not isSurplus
	End Sub

End Class
