// Stand-in for OpenOffice Calc, which can't run here: the UNO service manager that
// CreateObject("com.sun.star.ServiceManager") makes (on Mono, CreateObject finds a class by its
// ProgId in the program's assemblies) and its desktop, with only the members that ExpoExcel's
// OpenOffice export calls late-bound.
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace OpenOffice
{
    [ComVisible(true)]
    [ProgId("com.sun.star.ServiceManager")]
    public class ServiceManager
    {
        // Only the desktop is served; any other service name gives null.
        public object createInstance(string serviceName)
        {
            return serviceName == "com.sun.star.frame.Desktop" ? new Desktop() : null;
        }
    }

    public class Desktop
    {
        // Opens a new, empty Calc document as a window on the program's UI thread (the thread of
        // its first open form). Only new Calc documents can be opened.
        public object loadComponentFromURL(string url, string targetFrameName, int searchFlags, object[] arguments)
        {
            if (url != "private:factory/scalc")
                throw new ArgumentException("The Calc stand-in opens only new Calc documents (private:factory/scalc): " + url);
            Func<SpreadsheetDocument> open = () => { var document = new SpreadsheetDocument(); document.Show(); return document; };
            Form uiForm = Application.OpenForms.Count > 0 ? Application.OpenForms[0] : null;
            return uiForm != null && uiForm.InvokeRequired ? (SpreadsheetDocument)uiForm.Invoke(open) : open();
        }
    }
}
