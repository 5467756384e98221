''' <summary>
''' ShoppingMemoForm のテスト実装です
''' </summary>
<TestFixture()> _
Public Class ShoppingMemoFormTest

	''' <summary>
	''' 登録した品目が一覧と合計に加わり、合計が予算を超えると × が表示されることを確認します
	''' </summary>
	<Test()> _
	Public Sub TestRegist()

		Using shoppingMemoForm As New ShoppingMemoForm
			' The form must be shown, because a control's Visible getter returns False while its
			' parent form is hidden, which would make the surplus assertions meaningless.
			shoppingMemoForm.Show()
			' With a budget of 1000, the first item (600) stays within budget and 600 + 500 = 1100
			' then exceeds it.
			CType(shoppingMemoForm.Controls("EstimatedCostNumericUpDown"), NumericUpDown).Value = 1000
			Dim isSurplusFieldLabel As Control = shoppingMemoForm.Controls("IsSurplusFieldLabel")

			' 予算内に収まっている場合
			Regist(shoppingMemoForm, "牛乳", 600)
			Assert.IsFalse(isSurplusFieldLabel.Visible)

			' 予算を超えた場合
			Regist(shoppingMemoForm, "パン", 500)
			Assert.IsTrue(isSurplusFieldLabel.Visible)

			Dim shoppingItemListView As ListView = CType(shoppingMemoForm.Controls("ShoppingItemListView"), ListView)
			Assert.AreEqual(2, shoppingItemListView.Items.Count)
			Assert.AreEqual("牛乳", shoppingItemListView.Items(0).Text)
			' SubItems(0) holds the item text itself, so the price is read from the second column.
			Assert.AreEqual("600", shoppingItemListView.Items(0).SubItems(1).Text)
			Assert.AreEqual("パン", shoppingItemListView.Items(1).Text)
			Assert.AreEqual("500", shoppingItemListView.Items(1).SubItems(1).Text)
			Assert.AreEqual("1100", shoppingMemoForm.Controls("TotalFieldLabel").Text)
		End Using

	End Sub

	''' <summary>
	''' 予算と金額に入力できる最大の値で登録でき、合計が Integer の範囲を超える品目は登録されないことを確認します
	''' </summary>
	<Test()> _
	Public Sub TestRegistPastIntegerRange()

		Using shoppingMemoForm As New ShoppingMemoForm
			shoppingMemoForm.Show()
			Dim estimatedCostNumericUpDown As NumericUpDown = CType(shoppingMemoForm.Controls("EstimatedCostNumericUpDown"), NumericUpDown)
			' Setting the budget to its maximum lets the maximum-priced item register without
			' being flagged as a surplus.
			estimatedCostNumericUpDown.Value = estimatedCostNumericUpDown.Maximum
			Dim maximumPrice As Decimal = CType(shoppingMemoForm.Controls("ItemPriceNumericUpDown"), NumericUpDown).Maximum

			' 金額に入力できる最大の値の場合
			Regist(shoppingMemoForm, "テレビ", maximumPrice)
			' CStr formats the Decimal without group separators, matching the plain digits the
			' label is expected to show.
			Assert.AreEqual(CStr(maximumPrice), shoppingMemoForm.Controls("TotalFieldLabel").Text)
			Assert.IsFalse(shoppingMemoForm.Controls("IsSurplusFieldLabel").Visible)

			' 合計が Integer の範囲を超える場合
			Regist(shoppingMemoForm, "パン", 1)
			Assert.AreEqual(1, CType(shoppingMemoForm.Controls("ShoppingItemListView"), ListView).Items.Count)
			Assert.AreEqual(CStr(maximumPrice), shoppingMemoForm.Controls("TotalFieldLabel").Text)
		End Using

	End Sub

	Private Sub Regist(ByVal shoppingMemoForm As Form, ByVal itemName As String, ByVal itemPrice As Decimal)
		shoppingMemoForm.Controls("ItemNameTextBox").Text = itemName
		' NumericUpDown.Value throws ArgumentOutOfRangeException for values outside
		' Minimum..Maximum.
		CType(shoppingMemoForm.Controls("ItemPriceNumericUpDown"), NumericUpDown).Value = itemPrice
		CType(shoppingMemoForm.Controls("RegistButton"), Button).PerformClick()
	End Sub

End Class
