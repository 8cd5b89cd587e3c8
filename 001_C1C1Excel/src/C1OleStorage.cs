namespace C1.C1Excel
{
    using System;
    using System.IO;
    using System.Runtime.InteropServices;
    using OpenMcdf;

    // A compound (OLE structured storage) file, handled by OpenMcdf. A file that is not a compound file, or that lacks
    // the stream asked for, raises COMException STG_E_FILENOTFOUND, which the book reports as an invalid file format.
    internal class C1OleStorage : IDisposable
    {
        const int STG_E_FILENOTFOUND = unchecked((int)0x80030002);
        RootStorage _root;

        C1OleStorage(RootStorage root)
        {
            _root = root;
        }

        internal static C1OleStorage Open(string fileName)
        {
            FileStream file = File.OpenRead(fileName);
            try
            {
                return new C1OleStorage(RootStorage.Open(file, StorageModeFlags.None));
            }
            catch (Exception ex) when (ex is FormatException || ex is IOException || ex is ArgumentException)
            {
                file.Dispose();
                throw new COMException(ex.Message, STG_E_FILENOTFOUND);
            }
        }

        internal static C1OleStorage Create(string fileName)
        {
            return new C1OleStorage(RootStorage.Create(fileName, OpenMcdf.Version.V3, StorageModeFlags.None));
        }

        internal C1OleStream OpenStream(string name)
        {
            CfbStream stream;
            if (!_root.TryOpenStream(name, out stream))
                throw new COMException("Stream '" + name + "' not found.", STG_E_FILENOTFOUND);
            return new C1OleStream(stream, false);
        }

        internal C1OleStream CreateStream(string name)
        {
            return new C1OleStream(_root.CreateStream(name), true);
        }

        public void Dispose()
        {
            _root.Dispose();
        }
    }

    // A stream of a compound file, worked on in memory: read whole when opened, written whole when disposed.
    internal class C1OleStream : MemoryStream
    {
        CfbStream _stream;
        bool _write;

        internal C1OleStream(CfbStream stream, bool write)
        {
            _stream = stream;
            _write = write;
            if (!write)
            {
                stream.CopyTo(this);
                Position = 0;
            }
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && _stream != null)
            {
                if (_write)
                    WriteTo(_stream);
                _stream.Dispose();
                _stream = null;
            }
            base.Dispose(disposing);
        }
    }
}
