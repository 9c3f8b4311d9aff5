using System;
using System.Windows.Forms;

namespace Disc_Ejector_Lite.My
{
    // The default form instances that Visual Basic's My.Forms gave the program: one per form and thread,
    // made anew when there is none yet or the last one was disposed.
    internal static class MyProject
    {
        [ThreadStatic]
        private static MyForms m_Forms;

        internal static MyForms Forms
        {
            get { return m_Forms ?? (m_Forms = new MyForms()); }
        }

        internal sealed class MyForms
        {
            private Form1 m_Form1;
            private about m_about;

            public Form1 Form1
            {
                get { return Create__Instance__(ref m_Form1); }
            }

            public about about
            {
                get { return Create__Instance__(ref m_about); }
            }

            private static T Create__Instance__<T>(ref T Instance) where T : Form, new()
            {
                if (Instance == null || Instance.IsDisposed)
                    Instance = new T();
                return Instance;
            }
        }
    }
}
