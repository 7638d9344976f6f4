/*
 * Drives the start end to end: Run swaps standard input for four fixed form answers, captures
 * standard output, calls Program.Main with one workflow path and restores both streams even when
 * Main throws; each test then checks the exit code or the captured lines.
 */
using System;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using Xunit;

// Runs each workflow path through the start, as the robot does, with the form's answers on standard input.
public class RobotTests
{
    /// <summary>
    /// One answer per line, read in the form's field order: servico, form_btn, timeout_value,
    /// stream_status.
    /// </summary>
    private const string Answers = "Netflix\nIniciar\n30\nAo vivo\n";

    private static (int exitCode, string output) Run(string path)
    {
        TextReader input = Console.In;
        TextWriter output = Console.Out;
        var written = new StringWriter();
        Console.SetIn(new StringReader(Answers));
        Console.SetOut(written);
        try
        {
            int exitCode = Program.Main(new[] { path });
            return (exitCode, written.ToString());
        }
        finally
        {
            Console.SetIn(input);
            Console.SetOut(output);
        }
    }

    [Fact]
    public void MainLogsTheTypedServiceWithFiveStatuses()
    {
        (int exitCode, string output) = Run("Main.xaml");

        Assert.Equal(0, exitCode);
        Assert.Equal(
            Enumerable.Range(0, 5).Select(status => "Info: Serviço: Netflix | Status: " + status),
            Regex.Matches(output, "Info: .*").Select(match => match.Value));
    }

    [Fact]
    public void MakeFormOutputsTheFourAnswers()
    {
        (int exitCode, string output) = Run("makeForm.xaml");

        Assert.Equal(0, exitCode);
        Assert.EndsWith(string.Join(Environment.NewLine, "servico: Netflix", "form_btn: Iniciar", "timeout_value: 30", "stream_status: Ao vivo", ""), output);
    }

    [Fact]
    public void APathThatTheMapDoesNotHoldExitsWithOne()
    {
        // The path differs from Main.xaml only in letter case, and the test expects the map to
        // find no workflow for it, so Main returns 1.
        Assert.Equal(1, Run("main.xaml").exitCode);
    }
}
