/*
 * Snapshots both CDG trees under PathMain when constructed, keeping every folder path and every
 * file's bytes and write time. Dispose makes the trees match that snapshot: new files and folders
 * are deleted, missing folders are recreated, and any file that is gone or differs in time or
 * content is rewritten.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using WKSN_Library;

namespace TorreTo.Tests
{
    /// <summary>
    /// The install folders TorreTo's jobs write ({PathMain}\CDG: cubes, their backup, the logs; {PathMain}\Suite Notaro\CDG:
    /// scripts, cubes), read when a test starts and put back when it ends: files as they were, new files and folders removed.
    /// </summary>
    sealed class CartelleComeTrovate : IDisposable
    {
        /// <summary>
        /// A root missing at construction is not recorded, so if the test creates it, Dispose
        /// deletes it whole.
        /// </summary>
        private readonly string[] radici = { Path.Combine(WKSN_Reg.sn_PathMain, "CDG"), Path.Combine(WKSN_Reg.sn_PathMain, "Suite Notaro", "CDG") };
        private readonly HashSet<string> cartelle = new HashSet<string>();
        private readonly Dictionary<string, Tuple<byte[], DateTime>> file = new Dictionary<string, Tuple<byte[], DateTime>>();

        /// <summary>
        /// Reads every file fully into memory, so the cost grows with the size of the trees.
        /// </summary>
        public CartelleComeTrovate()
        {
            foreach (string radice in radici.Where(Directory.Exists))
            {
                cartelle.Add(radice);
                cartelle.UnionWith(Directory.GetDirectories(radice, "*", SearchOption.AllDirectories));
                foreach (string f in Directory.GetFiles(radice, "*", SearchOption.AllDirectories))
                    file[f] = Tuple.Create(File.ReadAllBytes(f), File.GetLastWriteTime(f));
            }
        }

        public void Dispose()
        {
            foreach (string radice in radici.Where(Directory.Exists))
            {
                // Files are deleted before folders so only unknown files go; known files inside
                // folders the test removed are rewritten further down.
                foreach (string f in Directory.GetFiles(radice, "*", SearchOption.AllDirectories).Where(f => !file.ContainsKey(f)))
                    File.Delete(f);
                // The root itself is included so a root that did not exist before is deleted too.
                foreach (string d in Directory.GetDirectories(radice, "*", SearchOption.AllDirectories).Concat(new[] { radice }))
                    if (!cartelle.Contains(d) && Directory.Exists(d)) Directory.Delete(d, true);
            }
            // Recreates the recorded folders the test deleted, before their files are written
            // back.
            foreach (string d in cartelle)
                Directory.CreateDirectory(d);
            // A file is rewritten only when it is missing or its write time or bytes differ; the
            // saved write time is set again after writing.
            foreach (var f in file)
                if (!File.Exists(f.Key) || File.GetLastWriteTime(f.Key) != f.Value.Item2 || !File.ReadAllBytes(f.Key).SequenceEqual(f.Value.Item1))
                {
                    File.WriteAllBytes(f.Key, f.Value.Item1);
                    File.SetLastWriteTime(f.Key, f.Value.Item2);
                }
        }
    }
}
