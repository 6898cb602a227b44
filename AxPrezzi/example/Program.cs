using System;
using System.Windows.Forms;

// Puts the price control on a form, asks it for a price and its MDOP, and prints what comes back.
class Program
{
    [STAThread]
    static void Main()
    {
        Form form = new Form();
        AxPrezzi.AxPrezziCtrl prices = new AxPrezzi.AxPrezziCtrl();
        try
        {
            form.Controls.Add(prices);
            prices.CreateControl();
        }
        catch (Exception ex)
        {
            Console.WriteLine("control not attached: " + ex.GetType().Name + ": " + ex.Message);
        }
        try
        {
            double price = 0;
            bool ok = prices.Calculate(ref price);
            Console.WriteLine("Calculate: " + ok + ", price " + price + ", MDOP " + prices.MDOP);
        }
        catch (AxHost.InvalidActiveXStateException ex)
        {
            Console.WriteLine("InvalidActiveXStateException: " + ex.Message);
        }
        form.Close();
    }
}
