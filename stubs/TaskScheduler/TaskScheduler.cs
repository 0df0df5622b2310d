// STAND-IN: replaces the Windows Task Scheduler 2.0 COM interop (namespace TaskScheduler, as imported from
// taskschd.dll). Only the members OptionsForm.CreateScriptToRestart and OptionsForm.RemoveScheduledTask call
// are here. Registered tasks are kept in memory for the life of the process (shared by every TaskScheduler
// instance); nothing is ever run.
using System;
using System.Collections;
using System.Collections.Generic;

namespace TaskScheduler
{
    public enum _TASK_ACTION_TYPE { TASK_ACTION_EXEC = 0 }
    public enum _TASK_COMPATIBILITY { TASK_COMPATIBILITY_AT = 0, TASK_COMPATIBILITY_V1 = 1, TASK_COMPATIBILITY_V2 = 2 }
    public enum _TASK_CREATION { TASK_CREATE = 2, TASK_UPDATE = 4, TASK_CREATE_OR_UPDATE = 6 }
    public enum _TASK_LOGON_TYPE { TASK_LOGON_NONE = 0, TASK_LOGON_PASSWORD = 1, TASK_LOGON_S4U = 2, TASK_LOGON_INTERACTIVE_TOKEN = 3 }
    public enum _TASK_RUNLEVEL { TASK_RUNLEVEL_LUA = 0, TASK_RUNLEVEL_HIGHEST = 1 }
    public enum _TASK_TRIGGER_TYPE2 { TASK_TRIGGER_TIME = 1 }

    public interface ITaskService
    {
        void Connect(object serverName, object user, object domain, object password);
        ITaskFolder GetFolder(string path);
        ITaskDefinition NewTask(uint flags);
    }

    public interface ITaskSettings
    {
        bool Enabled { get; set; }
        _TASK_COMPATIBILITY Compatibility { get; set; }
        bool DisallowStartIfOnBatteries { get; set; }
        bool WakeToRun { get; set; }
        bool StartWhenAvailable { get; set; }
    }

    public interface IRegistrationInfo
    {
        string Description { get; set; }
    }

    public interface IPrincipal
    {
        _TASK_RUNLEVEL RunLevel { get; set; }
    }

    public interface ITaskDefinition
    {
        ITaskSettings Settings { get; }
        IRegistrationInfo RegistrationInfo { get; }
        IPrincipal Principal { get; }
        ITriggerCollection Triggers { get; }
        IActionCollection Actions { get; }
    }

    public interface ITrigger
    {
        _TASK_TRIGGER_TYPE2 Type { get; }
        bool Enabled { get; set; }
        string StartBoundary { get; set; }
    }

    public interface ITriggerCollection : IEnumerable
    {
        int Count { get; }
        ITrigger Create(_TASK_TRIGGER_TYPE2 type);
    }

    public interface IAction
    {
        _TASK_ACTION_TYPE Type { get; }
    }

    public interface IExecAction : IAction
    {
        string Path { get; set; }
    }

    public interface IActionCollection : IEnumerable
    {
        int Count { get; }
        string Context { get; set; }
        IAction Create(_TASK_ACTION_TYPE type);
    }

    public interface IRegisteredTask
    {
        string Name { get; }
        string Path { get; }
        bool Enabled { get; set; }
        ITaskDefinition Definition { get; }
    }

    public interface IRegisteredTaskCollection : IEnumerable
    {
        int Count { get; }
    }

    public interface ITaskFolder
    {
        string Path { get; }
        IRegisteredTask RegisterTaskDefinition(string path, ITaskDefinition definition, int flags, object userId, object password, _TASK_LOGON_TYPE logonType, object sddl);
        IRegisteredTaskCollection GetTasks(int flags);
        void DeleteTask(string name, int flags);
    }

    /// <summary>
    /// The scheduler service object (the interop's coclass). All instances share one in-memory store.
    /// </summary>
    public class TaskScheduler : ITaskService
    {
        static readonly Dictionary<string, Folder> Folders = new Dictionary<string, Folder>(StringComparer.OrdinalIgnoreCase);
        bool m_Connected;

        public void Connect(object serverName, object user, object domain, object password)
        {
            m_Connected = true;
        }

        public ITaskFolder GetFolder(string path)
        {
            CheckConnected();
            lock (Folders)
            {
                Folder f;
                if (!Folders.TryGetValue(path, out f))
                {
                    // Only the root folder exists until something else is created; nothing here creates others.
                    if (path != @"\")
                    {
                        throw new System.IO.FileNotFoundException("The system cannot find the file specified.", path);
                    }
                    f = new Folder(path);
                    Folders.Add(path, f);
                }
                return f;
            }
        }

        public ITaskDefinition NewTask(uint flags)
        {
            CheckConnected();
            return new Definition();
        }

        void CheckConnected()
        {
            if (!m_Connected)
            {
                throw new InvalidOperationException("The Task Scheduler service is not connected.");
            }
        }

        class Folder : ITaskFolder
        {
            readonly List<Registered> m_Tasks = new List<Registered>();

            public Folder(string path) { Path = path; }

            public string Path { get; private set; }

            public IRegisteredTask RegisterTaskDefinition(string path, ITaskDefinition definition, int flags, object userId, object password, _TASK_LOGON_TYPE logonType, object sddl)
            {
                if (string.IsNullOrEmpty(path) || definition == null)
                {
                    throw new ArgumentException("A task needs a name and a definition.");
                }
                lock (m_Tasks)
                {
                    int existing = m_Tasks.FindIndex(t => string.Equals(t.Name, path, StringComparison.OrdinalIgnoreCase));
                    bool create = (flags & (int)_TASK_CREATION.TASK_CREATE) != 0;
                    bool update = (flags & (int)_TASK_CREATION.TASK_UPDATE) != 0;
                    if (existing >= 0 && !update)
                    {
                        throw new InvalidOperationException("Cannot create a file when that file already exists.");
                    }
                    if (existing < 0 && !create)
                    {
                        throw new System.IO.FileNotFoundException("The system cannot find the file specified.", path);
                    }
                    var task = new Registered(path, (Path.EndsWith(@"\") ? Path : Path + @"\") + path, definition);
                    if (existing >= 0)
                    {
                        m_Tasks[existing] = task;
                    }
                    else
                    {
                        m_Tasks.Add(task);
                    }
                    return task;
                }
            }

            public IRegisteredTaskCollection GetTasks(int flags)
            {
                lock (m_Tasks)
                {
                    return new RegisteredCollection(new List<IRegisteredTask>(m_Tasks));
                }
            }

            public void DeleteTask(string name, int flags)
            {
                lock (m_Tasks)
                {
                    if (m_Tasks.RemoveAll(t => string.Equals(t.Name, name, StringComparison.OrdinalIgnoreCase)) == 0)
                    {
                        throw new System.IO.FileNotFoundException("The system cannot find the file specified.", name);
                    }
                }
            }
        }

        class Registered : IRegisteredTask
        {
            public Registered(string name, string path, ITaskDefinition definition)
            {
                Name = name;
                Path = path;
                Definition = definition;
                Enabled = definition.Settings.Enabled;
            }

            public string Name { get; private set; }
            public string Path { get; private set; }
            public bool Enabled { get; set; }
            public ITaskDefinition Definition { get; private set; }
        }

        class RegisteredCollection : IRegisteredTaskCollection
        {
            readonly List<IRegisteredTask> m_Items;
            public RegisteredCollection(List<IRegisteredTask> items) { m_Items = items; }
            public int Count { get { return m_Items.Count; } }
            public IEnumerator GetEnumerator() { return m_Items.GetEnumerator(); }
        }

        class Definition : ITaskDefinition
        {
            public ITaskSettings Settings { get; } = new SettingsImpl();
            public IRegistrationInfo RegistrationInfo { get; } = new RegistrationInfoImpl();
            public IPrincipal Principal { get; } = new PrincipalImpl();
            public ITriggerCollection Triggers { get; } = new Triggers();
            public IActionCollection Actions { get; } = new Actions();
        }

        class SettingsImpl : ITaskSettings
        {
            public bool Enabled { get; set; } = true;
            public _TASK_COMPATIBILITY Compatibility { get; set; } = _TASK_COMPATIBILITY.TASK_COMPATIBILITY_V2;
            public bool DisallowStartIfOnBatteries { get; set; } = true;
            public bool WakeToRun { get; set; }
            public bool StartWhenAvailable { get; set; }
        }

        class RegistrationInfoImpl : IRegistrationInfo
        {
            public string Description { get; set; }
        }

        class PrincipalImpl : IPrincipal
        {
            public _TASK_RUNLEVEL RunLevel { get; set; }
        }

        class Trigger : ITrigger
        {
            public Trigger(_TASK_TRIGGER_TYPE2 type) { Type = type; }
            public _TASK_TRIGGER_TYPE2 Type { get; private set; }
            public bool Enabled { get; set; } = true;
            public string StartBoundary { get; set; }
        }

        class Triggers : ITriggerCollection
        {
            readonly List<ITrigger> m_Items = new List<ITrigger>();
            public int Count { get { return m_Items.Count; } }
            public ITrigger Create(_TASK_TRIGGER_TYPE2 type)
            {
                var t = new Trigger(type);
                m_Items.Add(t);
                return t;
            }
            public IEnumerator GetEnumerator() { return m_Items.GetEnumerator(); }
        }

        class ExecAction : IExecAction
        {
            public _TASK_ACTION_TYPE Type { get { return _TASK_ACTION_TYPE.TASK_ACTION_EXEC; } }
            public string Path { get; set; }
        }

        class Actions : IActionCollection
        {
            readonly List<IAction> m_Items = new List<IAction>();
            public int Count { get { return m_Items.Count; } }
            public string Context { get; set; }
            public IAction Create(_TASK_ACTION_TYPE type)
            {
                var a = new ExecAction();
                m_Items.Add(a);
                return a;
            }
            public IEnumerator GetEnumerator() { return m_Items.GetEnumerator(); }
        }
    }
}
