/*
 * Looks up, starts and stops Windows services by name, and sets the account a service runs under
 * through WMI. GetServiceDetail is the shared lookup used by every method except the log-on
 * change; when it returns null, start and stop return false. Start and stop wait for the target
 * state for a timeout in seconds, 15 by default, and by default show any exception in a message
 * box.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.ServiceProcess;
using System.Management;

using System.Windows.Forms;


namespace NorleTra.Updater.Machine.Services
{
    public class ServiceEngine
    {

        public bool ServiceExists(string ServiceName)
        {

            return GetServiceDetail(ServiceName) != null;
        }

        public ServiceController GetServiceDetail(string ServiceName)
        {

            try
            {
                // ServiceName is compared exactly and case-sensitively; display names do not
                // match.
                List<ServiceController> matchedServices = ServiceController.GetServices().Where(f => f.ServiceName == ServiceName).ToList();

                // Exactly one match is required. No match, or any failure while listing services,
                // gives null.
                if (matchedServices.Count == 1)
                {
                    return matchedServices[0];
                }
                else
                {
                    return null;
                }
            }
            catch (Exception ex)
            {
                return null;
            }
        }

        public bool StartService(string ServiceName)
        {
            return StartService(ServiceName, 15);
        }

        public bool StartService(string ServiceName, int TimeOut)
        {
            return StartService(ServiceName, TimeOut, true);
        }

        public bool StartService(string ServiceName, int TimeOut, bool ShowException)
        {
            ServiceController service = GetServiceDetail(ServiceName);

            // An already running service returns false, the same value as a missing service or a
            // failed start, so the result cannot tell these cases apart.
            if (service != null && service.Status != ServiceControllerStatus.Running)
            {
                try
                {
                    service.Start();
                    // WaitForStatus throws if Running is not reached within TimeOut seconds, and
                    // that path returns false even though the start may still finish later.
                    service.WaitForStatus(ServiceControllerStatus.Running, new TimeSpan(0, 0, TimeOut));

                    return true;
                }
                catch (Exception ex)
                {

                    // ShowException is true in the shorter overloads, so they show a message box;
                    // pass false where no one is at the screen.
                    if (ShowException)
                    {
                        MessageBox.Show(ex.ToString());
                    }
                    return false;
                }
            }
            else
            {
                return false;
            }


        }

        public bool StopService(string ServiceName)
        {
            return StopService(ServiceName, 15);
        }

        public bool StopService(string ServiceName, int TimeOut)
        {
            return StopService(ServiceName, TimeOut, true);
        }

        public bool StopService(string ServiceName, int TimeOut, bool ShowException)
        {
            ServiceController service = GetServiceDetail(ServiceName);

            // This mirrors StartService: an already stopped service and a missing service both
            // return false.
            if (service != null && service.Status != ServiceControllerStatus.Stopped)
            {
                try
                {
                    service.Stop();
                    service.WaitForStatus(ServiceControllerStatus.Stopped, new TimeSpan(0, 0, TimeOut));

                    return true;
                }
                catch (Exception ex)
                {
                    if (ShowException)
                    {
                        MessageBox.Show(ex.ToString());
                    }
                    return false;
                }
            }
            else
            {
                return false;
            }
        }

        public Tuple<bool, string> SetServiceLogOnAsCredentials(string ServiceName, string Username, string Password)
        {

            Tuple<bool, string> result = new Tuple<bool, string>(false, string.Empty);

            try
            {

                // The service name is placed inside single quotes in the WMI object path.
                string objPath = string.Format("Win32_Service.Name='{0}'", ServiceName);
                ManagementObject service = new ManagementObject(new ManagementPath(objPath));

                // Unset slots stay null so those settings are left unchanged; only slots 6 and 7
                // are filled, with the account name and the password.
                object[] InParameters = new object[12];
                InParameters[6] = Username;
                InParameters[7] = Password;

                // Change returns 0 on success, and any other code is put into the error message.
                uint returnCode = Convert.ToUInt32(service.InvokeMethod("Change", InParameters));

                if (returnCode == 0)
                {
                    result = new Tuple<bool, string>(true, string.Empty);
                }
                else
                {
                    result = new Tuple<bool, string>(false,
                        "** ERROR ** Setting The Authentication With A Service Failed. Return Code: " + returnCode);
                }
                
            }
            catch (Exception ex)
            {
                // An exception comes back as a false result carrying the exception text instead of
                // being thrown.
                result = new Tuple<bool, string>(false,
                    "** ERROR ** An Exception Has Occurred Attempting To Set The Authentication With A Service. Exception Thrown: " + ex.ToString());
                
            }

            return result;

        }
    }
}
