// Stand-in for the management console's snap-in API (MMC 3.0 is not to be had here): the snap-in
// base class, its settings attribute, its installer, its image lists and the status objects the
// console hands to the snap-in's callbacks. Only the members VistaNETMMC (009) calls, plus the
// internal entry points the host in Host.cs uses.
using System;
using System.Collections.Generic;
using System.Configuration.Install;
using System.Drawing;

namespace Microsoft.ManagementConsole
{
    /// <summary>
    /// Names a snap-in class: the GUID it is registered under, and its name and description.
    /// </summary>
    [AttributeUsage(AttributeTargets.Class)]
    public sealed class SnapInSettingsAttribute : Attribute
    {
        public SnapInSettingsAttribute(string guid)
        {
            Guid = new Guid(guid);
        }

        public Guid Guid { get; private set; }

        public string DisplayName { get; set; }

        public string Description { get; set; }
    }

    /// <summary>
    /// The installer InstallUtil runs to register the snap-ins of an assembly.
    /// </summary>
    public class SnapInInstaller : Installer
    {
    }

    /// <summary>
    /// Progress of an asynchronous callback (passed to the snap-in's and the views' callbacks).
    /// </summary>
    public class AsyncStatus
    {
        internal AsyncStatus()
        {
        }
    }

    /// <summary>
    /// Status of a synchronous callback.
    /// </summary>
    public class SyncStatus
    {
        internal SyncStatus()
        {
        }
    }

    /// <summary>
    /// The console's standard verbs a scope node enables.
    /// </summary>
    [Flags]
    public enum StandardVerbs
    {
        None = 0,
        Copy = 1,
        Paste = 2,
        Delete = 4,
        Properties = 8,
        Rename = 16,
        Refresh = 32,
        Print = 64,
    }

    /// <summary>
    /// Images of the snap-in; an image's index in this list is the index the scope nodes use.
    /// </summary>
    public class SnapInImageList
    {
        private readonly List<Image> m_Images = new List<Image>();

        public void Add(Image image)
        {
            m_Images.Add(image);
        }

        public void Clear()
        {
            m_Images.Clear();
        }

        public int Count
        {
            get { return m_Images.Count; }
        }

        public Image this[int index]
        {
            get { return m_Images[index]; }
        }
    }

    /// <summary>
    /// Base class of a snap-in. The console creates it, runs its initialization wizard when the
    /// snap-in is added, shows the tree under RootNode and shuts it down at the end.
    /// </summary>
    public abstract class SnapIn
    {
        private readonly SnapInImageList m_SmallImages = new SnapInImageList();
        private readonly SnapInImageList m_LargeImages = new SnapInImageList();

        public SnapInImageList SmallImages
        {
            get { return m_SmallImages; }
        }

        public SnapInImageList LargeImages
        {
            get { return m_LargeImages; }
        }

        public ScopeNode RootNode { get; set; }

        /// <summary>
        /// Called when the snap-in is added to a console; false aborts the addition.
        /// </summary>
        protected virtual bool OnShowInitializationWizard()
        {
            return true;
        }

        protected virtual void OnShutdown(AsyncStatus status)
        {
        }

        internal bool ShowInitializationWizard()
        {
            return OnShowInitializationWizard();
        }

        internal void Shutdown()
        {
            OnShutdown(new AsyncStatus());
        }
    }
}
