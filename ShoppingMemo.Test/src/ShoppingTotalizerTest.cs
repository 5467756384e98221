/*
 * Checks that ShoppingTotalizer.Totalize sums the prices of a list of ShoppingData items.
 * GetShoppingDataList builds a new five-item list on each call, so the second test can append to
 * its own list without touching the first. That test adds a null element, which must leave the sum
 * unchanged, and then an item priced int.MaxValue, which must make Totalize throw
 * OverflowException.
 */
using System.Collections;

using NUnit.Framework;

using ShoppingMemo.Libraries;

namespace ShoppingMemo.Test
{
	/// <summary>
	/// ShoppingTotalizer のテスト実装です
	/// </summary>
	[TestFixture]
	public class ShoppingTotalizerTest
	{
		/// <summary>
		/// 引数に与えられたデータをもとに計算が行われ、その値が返ることを確認します。
		/// </summary>
		[Test]
		public void TestShoppingTotalize()
		{
			ShoppingTotalizer shoppingTotalizer = new ShoppingTotalizer();
			// Expected 1500 is 100 + 200 + 300 + 400 + 500 from the generated list.
			Assertion.AssertEquals( 1500, shoppingTotalizer.Totalize( this.GetShoppingDataList() ) );
		}

		/// <summary>
		/// null の要素と、Integer の範囲を超える合計の扱いを確認します。
		/// </summary>
		[Test]
		public void TestShoppingTotalizeIllegalData()
		{
			ShoppingTotalizer shoppingTotalizer = new ShoppingTotalizer();
			ArrayList dataList = this.GetShoppingDataList();

			// null の要素は合計に加わらない場合
			dataList.Add( null );
			Assertion.AssertEquals( 1500, shoppingTotalizer.Totalize( dataList ) );

			// 合計が Integer の範囲を超える場合
			ShoppingData maxData = new ShoppingData();
			maxData.ItemPrice = int.MaxValue;
			dataList.Add( maxData );
			bool isOverflow = false;
			try
			{
				// 1500 + int.MaxValue exceeds the int range; the flag is set only if
				// OverflowException is thrown, so a wrapped sum fails the assertion.
				shoppingTotalizer.Totalize( dataList );
			}
			catch ( System.OverflowException )
			{
				isOverflow = true;
			}
			Assertion.Assert( isOverflow );
		}

		#region テスト用データの生成

		/// <summary>
		/// 生成したテスト用のデータリストを取得します
		/// </summary>
		private ArrayList GetShoppingDataList()
		{
			const string          ITEM_NAME = "テストデータ";

			ShoppingData test1 = new ShoppingData();
			ShoppingData test2 = new ShoppingData();
			ShoppingData test3 = new ShoppingData();
			ShoppingData test4 = new ShoppingData();
			ShoppingData test5 = new ShoppingData();
	
			test1.ItemName     = ITEM_NAME;
			test2.ItemName     = ITEM_NAME;
			test3.ItemName     = ITEM_NAME;
			test4.ItemName     = ITEM_NAME;
			test5.ItemName     = ITEM_NAME;

			test1.ItemPrice    = 100;
			test2.ItemPrice    = 200;
			test3.ItemPrice    = 300;
			test4.ItemPrice    = 400;
			test5.ItemPrice    = 500;

			ArrayList dataList = new ArrayList();
			dataList.Add( test1 );
			dataList.Add( test2 );
			dataList.Add( test3 );
			dataList.Add( test4 );
			dataList.Add( test5 );

			return dataList;
		}

		#endregion
	}
}
