/*
 * Holds one shopping item's name and price as a struct, so assigning or boxing it copies the
 * values.
 */
namespace ShoppingMemo.Libraries
{
    public struct ShoppingData
    {
        private string _ItemName;
        private int _ItemPrice;

        public string ItemName
        {
            get { return _ItemName; }
            set { _ItemName = value; }
        }

        public int ItemPrice
        {
            get { return _ItemPrice; }
            set
            {
                // Negative input is clamped, so -50 is stored as 0 and the price never goes
                // negative.
                if (value >= 0)
                {
                    _ItemPrice = value;
                }
                else
                {
                    _ItemPrice = 0;
                }
            }
        }
    }
}
