// Stand-in for the product's installer (GRged-Setup.exe), which isn't in this repository.
// It installs nothing: it only shows that it was started, by printing where it ran and
// writing the same line to GRged-Setup.log in the folder it runs in.
using System;
using System.IO;

static class Program
{
    static void Main()
    {
        string line = string.Format("GRged-Setup started in {0}", Environment.CurrentDirectory);
        Console.WriteLine(line);
        File.WriteAllText(Path.Combine(Environment.CurrentDirectory, "GRged-Setup.log"), line + Environment.NewLine);
    }
}
