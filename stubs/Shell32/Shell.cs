// Stand-in for the COM interop of shell32 ("Shell Controls And Automation"), which cannot be generated here:
// only the member that 005 OperatingSystem.Desktop.Show calls.
namespace Shell32
{
    public interface Shell
    {
        void MinimizeAll();
    }
}
