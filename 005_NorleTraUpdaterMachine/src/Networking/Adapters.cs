/*
 * Runs netsh to print the IPv4 configuration of every interface and parses that text into one
 * AvailableNetwork per interface. The output is split into blocks at each 'Configuration for
 * interface' header, and each block is split into lines. The first line gives the interface name,
 * and the remaining 'key: value' lines fill the fields whose labels they match. Only the exact
 * English labels in the switch are recognized; lines with any other label are ignored.
 */
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Linq;

namespace NorleTra.Updater.Machine.Networking
{
    public class Adapters
    {
        /// <summary>
        /// Fields with no matching line in an interface's block keep their defaults: null strings,
        /// false, and 0 for the metrics.
        /// </summary>
        public struct AvailableNetwork
        {
            public string InterfaceName;
            public bool DHCPEnabled;
            public string IPAddress;
            public string SubnetPrefix;
            public int InterfaceMetric;
            public int GatewayMetric;
            public string StaticallyConfiguredDNSServers;
            public string RegisterWithWhichSuffix;
            public string StaticallyConfiguredWINSServers;
            public string DefaultGateway;
        }

        public static List<AvailableNetwork> GetAvailableNetworks()
        {
            List<AvailableNetwork> result = new List<AvailableNetwork>();

            ProcessStartInfo psi = new ProcessStartInfo(@"netsh.exe");
            psi.Arguments = "interface ipv4 show config";
            psi.UseShellExecute = false;
            psi.RedirectStandardOutput = true;

            Process proc2 = Process.Start(psi);
            // Standard output is read to its end before parsing, which also waits until netsh
            // closes its output.
            string stdOutput2 = proc2.StandardOutput.ReadToEnd();

            // A marker is inserted before each header so that a single Split yields one block per
            // interface.
            stdOutput2 = stdOutput2.Replace("Configuration for interface", "================================================Configuration for interface");

            string[] stringSeparators = new string[] { "================================================" };

            string[] tempResultsArray = stdOutput2.Split(stringSeparators, StringSplitOptions.RemoveEmptyEntries);

            foreach (string resultitem in tempResultsArray)
            {
                // Blocks that hold only whitespace, such as any newlines before the first header,
                // are skipped.
                if (!string.IsNullOrEmpty(resultitem.Trim()))
                {
                    string[] stringSeparators2 = new string[] { Environment.NewLine };

                    //Get Connection Name and Interface Type
                    string[] genericInfo = resultitem.Split(stringSeparators2, StringSplitOptions.RemoveEmptyEntries);

                    // The first non-empty line is the header, for example 'Configuration for
                    // interface "Ethernet"'.
                    string interfaceName = genericInfo[0];

                    interfaceName = interfaceName.Replace(@"Configuration for interface """, "").Trim();
                    // After the prefix is removed and the text trimmed, 'Ethernet"' loses its
                    // final character and becomes Ethernet.
                    interfaceName = interfaceName.Substring(0, interfaceName.Length - 1);  //lose last "

                    AvailableNetwork newResult = new AvailableNetwork();
                    newResult.InterfaceName = interfaceName;
                    

                    // The loop starts at 1 to skip the header line.
                    for (int i = 1; i <= (genericInfo.Count() - 1); i++)
                    {
                        // Lines without a colon are skipped, so a value that continues on a line
                        // of its own is not captured.
                        int intpos = genericInfo[i].IndexOf(":");
                        if (intpos == -1)
                        {
                            continue;
                        }

                        // The split is made at the first colon, so any later colons stay in the
                        // value.
                        string entryKey = genericInfo[i].Substring(0, intpos).Trim();
                        string entryValue = genericInfo[i].Substring(intpos + 1).Trim();

                        switch (entryKey)
                        {
                            case "DHCP enabled":
                                // Any value other than exactly 'No' counts as enabled.
                                newResult.DHCPEnabled = Convert.ToBoolean(entryValue == "No" ? false : true);
                                break;
                            case "IP Address":
                                newResult.IPAddress = entryValue;
                                break;
                            case "Subnet Prefix":
                                newResult.SubnetPrefix = entryValue;
                                break;
                            case "InterfaceMetric":
                                // TryParse leaves the metric at 0 when the value is not a whole
                                // number.
                                int.TryParse(entryValue, out newResult.InterfaceMetric);
                                break;
                            case "Statically Configured DNS Servers":
                                newResult.StaticallyConfiguredDNSServers = entryValue;
                                break;
                            case "Register with which suffix":
                                newResult.RegisterWithWhichSuffix = entryValue;
                                break;
                            case "Statically Configured WINS Servers":
                                newResult.StaticallyConfiguredWINSServers = entryValue;
                                break;
                            case "Gateway Metric":
                                int.TryParse(entryValue, out newResult.GatewayMetric);
                                break;
                            case "Default Gateway":
                                newResult.DefaultGateway = entryValue;
                                break;
                        }
                    }

                    // Every non-blank block adds one entry, even if none of its lines matched a
                    // known label.
                    result.Add(newResult);
                }
            }

            return result;
        }
    }
}
