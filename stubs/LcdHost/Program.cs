// Stand-in for the display host that loads the usbrptr plug-in (the real host cannot be had here).
// It does the host's part and no more: loads the DLL, creates usbrptr.LCDSmartie by reflection,
// calls the function named on the command line and prints what comes back.
// Usage: LcdHost.exe <path to usbrptr.dll> <function> [param1] [param2]
using System;
using System.Reflection;

static class Program
{
    static int Main(string[] args)
    {
        if (args.Length < 2)
        {
            Console.Error.WriteLine("usage: LcdHost.exe <usbrptr.dll> <function> [param1] [param2]");
            return 2;
        }
        Type type = Assembly.LoadFrom(args[0]).GetType("usbrptr.LCDSmartie", true);
        object plugin = Activator.CreateInstance(type);
        MethodInfo method = type.GetMethod(args[1]);
        object[] parameters = method.GetParameters().Length == 0
            ? new object[0]
            : new object[] { args.Length > 2 ? args[2] : "", args.Length > 3 ? args[3] : "" };
        Console.WriteLine(method.Invoke(plugin, parameters));
        return 0;
    }
}
