/*
 * Checks that ShoppingData keeps the item name and price it is given, using a fresh instance from
 * SetUp for every test; valid prices read back unchanged, while a negative price reads back as 0.
 */
using NUnit.Framework;

using ShoppingMemo.Libraries;

namespace ShoppingMemo.Test
{
	/// <summary>
	/// ShoppingData のテスト実装です
	/// </summary>
	[TestFixture]
	public class ShoppingDataTest
	{
		/// <summary>
		/// テスト対象
		/// </summary>
		private ShoppingData shoppingData;

		#region 事前・事後処理

		/// <summary>
		/// テスト前に実行されるメソッド
		/// </summary>
		[SetUp]
		public void SetUp()
		{
			// A new instance per test keeps values set by one test from being seen by the next.
			shoppingData = new ShoppingData();
		}

		#endregion

		/// <summary>
		/// 引数にデータを与えた場合を確認します
		/// </summary>
		[Test]
		public void TestLegalData1()
		{
			shoppingData.ItemName  = "dotNETマガジン10月号";
			shoppingData.ItemPrice = 1380;

			Assertion.AssertNotNull( shoppingData );

			Assertion.AssertEquals( "dotNETマガジン10月号", shoppingData.ItemName );
			Assertion.AssertEquals( 1380, shoppingData.ItemPrice );
		}

		/// <summary>
		/// 引数にデータを与えた場合を確認します
		/// </summary>
		[Test]
		public void TestLegalData2()
		{
			shoppingData.ItemName  = "SQL Serverマガジン日本版 第9号";
			shoppingData.ItemPrice = 1800;

			Assertion.AssertNotNull( shoppingData );

			Assertion.AssertEquals( "SQL Serverマガジン日本版 第9号", shoppingData.ItemName );
			Assertion.AssertEquals( 1800, shoppingData.ItemPrice );
		}

		/// <summary>
		/// 不当なデータを与えた場合の動作を確認します
		/// </summary>
		[Test]
		public void TestIllegalData()
		{
			shoppingData.ItemName  = "金額が不正な項目";
			shoppingData.ItemPrice = -500;

			Assertion.AssertNotNull( shoppingData );

			Assertion.AssertEquals( "金額が不正な項目", shoppingData.ItemName );
			// The -500 set above reads back as 0, so a negative price is not kept as given, while
			// the name is.
			Assertion.AssertEquals( 0, shoppingData.ItemPrice );
		}
	}
}
