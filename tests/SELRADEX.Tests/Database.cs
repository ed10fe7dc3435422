using System;
using System.IO;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace SELRADEX.Tests
{
    /// <summary>Points |DataDirectory| at a fresh folder, so each test run starts from the shipped schema and seed rows.</summary>
    public static class Database
    {
        private static readonly object _lock = new object();
        private static bool _done;
        private static int _counter;

        public static void Fresh()
        {
            lock (_lock)
            {
                if (_done) return;
                var dir = Path.Combine(Path.GetTempPath(), "selradex-tests-" + Guid.NewGuid().ToString("N"));
                Directory.CreateDirectory(dir);
                AppDomain.CurrentDomain.SetData("DataDirectory", dir);
                _done = true;
            }
        }

        /// <summary>A PAN no other test uses (5 letters, 4 digits, 1 letter).</summary>
        public static string NewPAN()
        {
            lock (_lock) return string.Format("TESTP{0:0000}Z", ++_counter);
        }
    }
}
