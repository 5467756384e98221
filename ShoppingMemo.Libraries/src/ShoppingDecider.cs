/*
 * Checks whether a budget covers a total price.
 */
namespace ShoppingMemo.Libraries
{
    public class ShoppingDecider
    {
        public ShoppingDecider() { }

        // 予算内に収まっているかを判定する
        public bool Decide(int estimatedValue, int totalPrice)
        {
            // Any negative input counts as not fitting; otherwise equal amounts fit, e.g. 1000
            // against 1000 returns true.
            if (estimatedValue < 0 || totalPrice < 0)
            {
                return false;
            }
            else
            {
                return estimatedValue >= totalPrice;
            }
        }
    }
}
