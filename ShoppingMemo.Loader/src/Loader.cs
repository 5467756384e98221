/*
 * Starts the Windows Forms application by showing a ShoppingMemoForm until it closes.
 */
using System;
using System.Windows.Forms;
using ShoppingMemo.Forms;

namespace ShoppingMemo.Loader
{
    public class Loader
    {
        public Loader()
        {
        }

        /// <summary>
        /// Windows Forms needs a single-threaded apartment for clipboard and drag-and-drop.
        /// </summary>
        [STAThread]
        public static void Main(string[] args)
        {
            // Blocks until the form closes; command-line arguments are ignored.
            Application.Run(new ShoppingMemoForm());
        }
    }
}
