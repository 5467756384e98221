using NUnit.Framework;

using ShoppingMemo.Libraries;

namespace ShoppingMemo.Test
{
	/// <summary>
	/// ShoppingDecider のテスト実装です
	/// </summary>
	[TestFixture]
	public class ShoppingDeciderTest
	{
		/// <summary>
		/// 引数に与えられたデータをもとに判定が行われ、その結果が返ることを確認します。
		/// </summary>
		[Test]
		public void TestShoppingDecider()
		{
			ShoppingDecider shoppingDecider = new ShoppingDecider();

			// 予算内に収まっている場合と超えている場合
			Assertion.Assert( shoppingDecider.Decide( 1000     , 500 ) );
			// Arguments are budget then total. Swapping them flips each expected result,
			// so keep this order.
			Assertion.Assert( ! shoppingDecider.Decide( 500    , 1000 ) );

			// 値が等しい場合
			Assertion.Assert( shoppingDecider.Decide( 1000     , 1000 ) );
			// Paired with the equal case above, exceeding the budget by 1 pins the boundary to an
			// inclusive comparison.
			Assertion.Assert( ! shoppingDecider.Decide( 1000   , 1001 ) );

			// ゼロの場合
			Assertion.Assert( shoppingDecider.Decide( 0        , 0 ) );

			// マイナスの値を指定した場合
			Assertion.Assert( ! shoppingDecider.Decide( -500   , 1000 ) );
			// A negative value on either side must be rejected, even when the other side would
			// otherwise pass.
			Assertion.Assert( ! shoppingDecider.Decide( 1000   , -500 ) );
		}
	}
}
