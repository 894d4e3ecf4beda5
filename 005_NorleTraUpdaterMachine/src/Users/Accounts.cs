/*
 * Turns on the built-in guest user account by running net.exe with 'user guest /active:yes', then
 * blocks until that process exits.
 */
using System.Diagnostics;

namespace NorleTra.Updater.Machine.Users
{
    public class Accounts
    {
        public void EnableGuestAccount()
        {
            ProcessStartInfo psi = new ProcessStartInfo(@"C:\Windows\System32\net.exe");
            psi.Arguments = "user guest /active:yes";
            Process process = System.Diagnostics.Process.Start(psi);
            process.WaitForExit();
        }
    }
}
