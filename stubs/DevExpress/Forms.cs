// Stand-in for the DevExpress WinForms suite (commercial, not served here): forms, panels, the
// splash screen manager and the PDF and camera controls, over the plain WinForms controls.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.XtraEditors
{
    public class XtraForm : Form { }

    public class XtraUserControl : UserControl { }

    public class XtraPanel : Panel { }

    /// <summary>A panel that also draws its ContentImage at ContentImageAlignment.</summary>
    public class PanelControl : Panel
    {
        Image contentImage;
        ContentAlignment contentImageAlignment = ContentAlignment.MiddleCenter;

        public PanelControl() { SetStyle(ControlStyles.ResizeRedraw | ControlStyles.OptimizedDoubleBuffer, true); }

        public Image ContentImage { get => contentImage; set { contentImage = value; Invalidate(); } }
        public ContentAlignment ContentImageAlignment { get => contentImageAlignment; set { contentImageAlignment = value; Invalidate(); } }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (contentImage != null)
                e.Graphics.DrawImage(contentImage, LabelControl.Align(contentImageAlignment, ClientRectangle, contentImage.Size));
        }
    }
}

namespace DevExpress.XtraEditors.Camera
{
    public class CameraControl : Control { }
}

namespace DevExpress.XtraPdfViewer
{
    public class PdfViewer : Control { }
}

namespace DevExpress.XtraSplashScreen
{
    /// <summary>Shows one wait form at a time over its parent form and closes it again.</summary>
    public static class SplashScreenManager
    {
        static Form shown;

        public static void ShowForm(Form parentForm, Type formType, bool useFadeIn, bool useFadeOut, bool throwExceptionIfAlreadyOpened)
        {
            if (shown != null)
            {
                if (throwExceptionIfAlreadyOpened) throw new InvalidOperationException("A splash form is already shown.");
                return;
            }
            shown = (Form)Activator.CreateInstance(formType);
            shown.StartPosition = FormStartPosition.CenterParent;
            shown.Show(parentForm);
            shown.Refresh();
        }

        public static void CloseForm(bool throwExceptionIfAlreadyClosed)
        {
            if (shown == null)
            {
                if (throwExceptionIfAlreadyClosed) throw new InvalidOperationException("No splash form is shown.");
                return;
            }
            shown.Close();
            shown = null;
        }
    }
}
