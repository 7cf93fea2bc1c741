/*
 * Runs console commands in a hidden child process and hands back what they print. One overload
 * pipes a command into an interactive cmd shell and puts its whole output into a WPF text box. The
 * other two start `cmd /C` or a named program and return standard output, else standard error,
 * else "...", or the exception text if anything throws.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Windows.Controls;

namespace SystemInfo
{

  public class DOSPrompt
{
    public static void CMDAutomate(string command, TextBox txtResults)
    {
        using (var proc = new Process())
        {
            var info = new ProcessStartInfo();
            info.FileName = "cmd";
            info.RedirectStandardInput = true;
            info.RedirectStandardOutput = true;
            info.CreateNoWindow = true;
            info.WindowStyle = ProcessWindowStyle.Hidden;
            info.UseShellExecute = false;
            proc.StartInfo = info;
            proc.Start();
            using (StreamReader output = proc.StandardOutput)
            using (StreamWriter input = proc.StandardInput)
            {
                // The trailing "exit" makes the shell end, so ReadToEnd below can return; without
                // it this call would wait forever and freeze the calling thread.
                input.WriteLine(command);
                input.WriteLine("exit");
                // The text box receives everything the shell writes, including its prompts and
                // echoed commands, not only the command's own output.
                txtResults.Text = output.ReadToEnd();
                proc.WaitForExit();
                input.Close();
                output.Close();
            }
        }
    }
    
    public static string CMDAutomate(string command)
    {
         try
         {
             var info = new ProcessStartInfo("cmd.exe");
             // /C makes cmd run the one command and then terminate, so the reads below reach end
             // of stream.
             info.Arguments = "/C " + command;
             info.RedirectStandardError = true;
             info.RedirectStandardOutput = true;
             info.UseShellExecute = false;
             info.CreateNoWindow = true;

             using (var proc = Process.Start(info))
             {
                 // Standard error is read on another thread while standard output is read here, so
                 // a child that fills the error pipe before it closes its output cannot block both.
                 var errorRead = proc.StandardError.ReadToEndAsync();
                 string output = proc.StandardOutput.ReadToEnd();
                 string errorOutput = errorRead.Result;
                 proc.WaitForExit();
                 // Output takes priority: if both streams have text, the error text is dropped.
                 if (output.Length != 0)
                 {
                     return output;
                 }
                 else if (errorOutput.Length != 0)
                 {
                     return errorOutput;
                 }
                 else
                 {
                     return "...";
                 }
             }

         }
         catch (Exception ex)
         {
             // A failure such as a missing program comes back as text, so callers cannot tell it
             // apart from command output.
             return ex.ToString();
         }
    }

         /// <summary>
         /// The argument string comes first and the program second, the reverse of how a command
         /// line reads.
         /// </summary>
         public static string CMDAutomate(string arguments, string program)
    {
         try
         {
             var info = new ProcessStartInfo(program);
             info.Arguments = arguments;
             info.RedirectStandardError = true;
             info.RedirectStandardOutput = true;
             info.UseShellExecute = false;
             info.CreateNoWindow = true;

             using (var proc = Process.Start(info))
             {
                 var errorRead = proc.StandardError.ReadToEndAsync();
                 string output = proc.StandardOutput.ReadToEnd();
                 string errorOutput = errorRead.Result;
                 proc.WaitForExit();
                 if (output.Length != 0)
                 {
                     return output;
                 }
                 else if (errorOutput.Length != 0)
                 {
                     return errorOutput;
                 }
                 else
                 {
                     return "...";
                 }
             }

         }
         catch (Exception ex)
         {
             return ex.ToString();
         }
    }
    public string RunWMIC(string args)
    {
        // For example, args "os get caption" runs `wmic os get caption`.
        return CMDAutomate(args, "wmic");
    }





    }

}
