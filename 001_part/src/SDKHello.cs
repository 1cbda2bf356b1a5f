/*
 * Prints one greeting line to standard output, then exits.
 */
using System;

public class SDKHello
{
   [STAThread]
   public static void Main()
   {
         Console.WriteLine("Hello World!");
      }
}
