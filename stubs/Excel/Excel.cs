// A plain stand-in for Excel's interop assembly (Microsoft.Office.Interop.Excel): Excel is not
// available here. It has only the members A9000PC calls for File > Print. Workbooks.Open opens an
// existing workbook file and fails for a missing one as Excel does; Run does not run the macro
// but reports on standard output the macro, the workbook and the file it was given with that
// file's size; Visible and Quit keep their state.
using System;
using System.Collections.Generic;
using System.IO;
using System.Runtime.InteropServices;

namespace Microsoft.Office.Interop.Excel
{
    public class Application
    {
        private readonly Workbooks m_Workbooks = new Workbooks();
        private bool m_Quit;

        public Workbooks Workbooks
        {
            get { return m_Workbooks; }
        }

        public bool Visible { get; set; }

        /// <summary>
        /// Macro is "'Book'!Macro" or a bare macro name, which runs in the last opened workbook.
        /// </summary>
        public object Run(object Macro, object Arg1)
        {
            if (m_Quit)
            {
                // As for a quit Excel: "The RPC server is unavailable".
                throw new COMException("Excel has quit.", unchecked((int)0x800706BA));
            }
            string macro = Convert.ToString(Macro);
            int bang = macro.LastIndexOf('!');
            Workbook book = m_Workbooks.Find(bang < 0 ? null : macro.Substring(0, bang).Trim('\''));
            if (book == null)
            {
                throw new COMException("Cannot run the macro '" + macro + "'.", unchecked((int)0x800A03EC));
            }
            string file = Convert.ToString(Arg1);
            long size = new FileInfo(file).Length;
            Console.WriteLine("Excel Run: macro=" + macro.Substring(bang + 1) + " workbook=" + book.FullName + " file=" + file + " size=" + size);
            return null;
        }

        public void Quit()
        {
            m_Quit = true;
            Visible = false;
        }
    }

    public class ApplicationClass : Application
    {
    }

    public class Workbooks
    {
        private readonly List<Workbook> m_Books = new List<Workbook>();

        public Workbook Open(string Filename)
        {
            if (!File.Exists(Filename))
            {
                throw new COMException("'" + Filename + "' could not be found.", unchecked((int)0x800A03EC));
            }
            Workbook book = new Workbook(Path.GetFullPath(Filename));
            m_Books.Add(book);
            return book;
        }

        /// <summary>
        /// Name null gives the last opened workbook.
        /// </summary>
        internal Workbook Find(string name)
        {
            for (int i = m_Books.Count - 1; i >= 0; i--)
            {
                if (name == null || string.Equals(m_Books[i].Name, name, StringComparison.OrdinalIgnoreCase))
                {
                    return m_Books[i];
                }
            }
            return null;
        }
    }

    public class Workbook
    {
        internal Workbook(string fullName)
        {
            FullName = fullName;
        }

        internal string FullName { get; private set; }

        /// <summary>
        /// The file name without its folder, as Excel gives it.
        /// </summary>
        public string Name
        {
            get { return Path.GetFileName(FullName); }
        }
    }
}
