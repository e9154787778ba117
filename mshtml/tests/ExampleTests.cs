/*
 * Runs the example executable in this process with sample arguments and checks its whole console
 * output.
 */
namespace mshtml.Tests
{
    using System;
    using System.IO;
    using Xunit;

    public class ExampleTests
    {
        [Fact]
        public void SetsEachFieldByNameAndReportsUnknownName()
        {
            var output = new StringWriter();
            TextWriter console = Console.Out;
            Console.SetOut(output);
            try
            {
                // ExecuteAssembly runs Main in this process, so the redirected Console.Out
                // captures what it prints; example.exe must sit in the test's base directory.
                AppDomain.CurrentDomain.ExecuteAssembly(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "example.exe"),
                    new[] { "name=Taro", "comment=Hello world", "phone=123", "pref=Osaka", "sex=female" });
            }
            finally
            {
                Console.SetOut(console);
            }
            // The unknown name prints first because fields are printed only after all arguments,
            // and the trailing empty string matches the newline after the last line.
            Assert.Equal(string.Join(Environment.NewLine, "not on the page: phone", "text input: Taro", "text area: Hello world",
                "option Tokyo", "option Osaka: selected", "radio male", "radio female: checked", ""), output.ToString());
        }
    }
}
