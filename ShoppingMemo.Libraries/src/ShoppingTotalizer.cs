/*
 * Sums ShoppingData prices from a non-generic ArrayList, giving 0 for an empty list.
 */
using System.Collections;

namespace ShoppingMemo.Libraries
{
    public class ShoppingTotalizer
    {
        public ShoppingTotalizer() { }

        // 合計金額を求める
        public int Totalize(ArrayList itemList)
        {
            int totalPrice = 0;

            foreach (object item in itemList)
            {
                // Null entries add zero; any other non-ShoppingData element makes the unboxing
                // cast throw.
                ShoppingData aData = item == null ? default(ShoppingData) : (ShoppingData)item;
                // A sum past int.MaxValue throws OverflowException rather than wrapping to a
                // negative total.
                totalPrice = checked(totalPrice + aData.ItemPrice);
            }

            return totalPrice;
        }
    }
}
