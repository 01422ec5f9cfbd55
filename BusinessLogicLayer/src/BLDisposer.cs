using System;
using System.ComponentModel;

namespace BusinessLogicLayer
{
    /// <summary>
    /// Holds a form's window handle and, where set, a component, and lets them go when disposed.
    /// Dispose can be called many times; it never disposes the form whose handle it holds.
    /// </summary>
    public class BLDisposer : IDisposable
    {
        private IntPtr hHandle;
        public Component component;

        public BLDisposer(IntPtr hHandle)
        {
            this.hHandle = hHandle;
        }

        public void Dispose()
        {
            component = null;
            hHandle = IntPtr.Zero;
            GC.SuppressFinalize(this);
        }

        /// <summary>
        /// Releases a COM object (the Excel objects of DLWriter.WriteXLS); anything else is only let go.
        /// </summary>
        public static void ReleaseObject(object o)
        {
            try
            {
                if (o != null && System.Runtime.InteropServices.Marshal.IsComObject(o))
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(o);
            }
            finally
            {
                o = null;
                GC.Collect();
            }
        }
    }
}
