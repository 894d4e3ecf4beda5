/*
 * Lists the host's own IP addresses and sets a static IPv4 address on a named connection through
 * netsh. SetIPAddress passes each argument through CleanConnectionName or CleanAddress before
 * building the command line, then returns the netsh exit status and output.
 */
using System;
using System.Net;
using System.Diagnostics;

namespace NorleTra.Updater.Machine.Networking
{
    public class IPAddresses
    {
        public static string GetLocalIPAddresses()
        {
            string strHostName = Dns.GetHostName();
            
            System.Collections.Generic.List<string> Identifier = new System.Collections.Generic.List<string>();
            string sIdentifier = string.Empty;
            
            foreach (IPAddress _ipAddress in Dns.GetHostEntry(strHostName).AddressList)
            {
                switch (_ipAddress.ToString())
                {
                    case "127.0.0.1":
                        break;
                    case "::1":
                        break;
                    default:
                        Identifier.Add(_ipAddress.ToString());
                        break;
                }
            }

            sIdentifier = string.Join(";", Identifier);

            return sIdentifier;
        }

        /// <summary>
        /// Set IP Address of supplied connection
        /// </summary>
        public static Tuple<bool, string> SetIPAddress(string ConnectionName, string IPAddress, string SubnetMask, string DefaultGateway)
        {
            ProcessStartInfo psi = new ProcessStartInfo(@"netsh.exe");
            // The connection name is wrapped in double quotes, which is why its cleaner removes
            // quotes. A null argument becomes an empty segment in the concatenation.
            psi.Arguments = "interface ip set address \"" + CleanConnectionName(ConnectionName) + "\" static " + CleanAddress(IPAddress) + " " + CleanAddress(SubnetMask) + " " + CleanAddress(DefaultGateway);
            psi.UseShellExecute = false;
            psi.RedirectStandardOutput = true;

            Process proc2 = Process.Start(psi);
            string stdOutput2 = proc2.StandardOutput.ReadToEnd();
            // Output is read before the wait, so netsh cannot block on a full output pipe.
            proc2.WaitForExit();
            
            // Success depends on exit code 0 alone; the text is returned so the caller can show or
            // log it.
            return new Tuple<bool, string>(proc2.ExitCode == 0, stdOutput2);
        }

        private static string CleanConnectionName(string value)
        {
            // A trailing backslash is trimmed so that it cannot escape the closing quote that
            // SetIPAddress adds.
            return value == null ? null : value.Replace("\"", string.Empty).TrimEnd('\\');
        }

        private static string CleanAddress(string value)
        {
            return value == null ? null : new string(Array.FindAll(value.ToCharArray(), c => !char.IsWhiteSpace(c) && c != '"'));
        }

    }
}
