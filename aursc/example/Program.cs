using System;
using aursc;

// Runs clsAppVari: product URLs, edition, trial days, run counter, internet check,
// and the first 1000 characters of the page whose address is given on the command line.
class Program
{
    static void Main(string[] args)
    {
        var app = new clsAppVari();
        foreach (clsAppVari.ProductURLEnum u in Enum.GetValues(typeof(clsAppVari.ProductURLEnum)))
            Console.WriteLine("{0} = {1}", u, app.get_App_URLs(u));
        Console.WriteLine("EditionName = " + app.EditionName);
        Console.WriteLine("EditionNumber = " + app.EditionNumber);
        Console.WriteLine("TrialDaysLeft = " + app.TrialDaysLeft);
        Console.WriteLine("App_RunCounter = " + app.App_RunCounter);
        Console.WriteLine("IsInternetConnected = " + app.IsInternetConnected);
        if (args.Length > 0)
            Console.WriteLine("Page " + args[0] + ":\n" + app[args[0]]);
    }
}
