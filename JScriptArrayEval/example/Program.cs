// Evaluates the JScript text given on the command line with JScriptArrayEval and prints each item
// of the ArrayList that it returns, a line each.
using System;

static class Program
{
    static void Main(string[] args)
    {
        foreach (object item in new JScriptArrayEval().Evaluate(args[0]))
        {
            Console.WriteLine(item);
        }
    }
}
