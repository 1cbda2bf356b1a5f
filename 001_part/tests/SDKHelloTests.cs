/*
 * Captures console output while SDKHello.Main runs and checks it is exactly "Hello World!" plus
 * one newline.
 */
using System;
using System.IO;
using Xunit;

public class SDKHelloTests
{
   [Fact]
   public void MainPrintsHelloWorld()
   {
      var output = new StringWriter();
      var console = Console.Out;
      Console.SetOut(output);
      try
      {
         SDKHello.Main();
      }
      finally
      {
         // Restoring in finally keeps the real console even if Main throws.
         Console.SetOut(console);
      }
      Assert.Equal("Hello World!" + Environment.NewLine, output.ToString());
   }
}
