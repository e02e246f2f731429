using System;
using System.IO;
using Microsoft.Win32;
using Xunit;
using Legacy_Home_Updater_Remover;

// Main touches the real HKLM\SOFTWARE\RallaTix key and Desktop shortcut; one class so tests never run in parallel.
public class LegacyHomeUpdaterRemoverTests : IDisposable
{
    const string KeyPath = @"SOFTWARE\RallaTix";
    readonly string folder = Path.Combine(Path.GetTempPath(), "LHUR-" + Guid.NewGuid().ToString("N"));
    readonly string shortcut;
    readonly bool keyExisted;

    public LegacyHomeUpdaterRemoverTests()
    {
        string desktop = Environment.GetFolderPath(Environment.SpecialFolder.Desktop);
        Directory.CreateDirectory(desktop);
        shortcut = Path.Combine(desktop, "RallaTix Updater.lnk");
        File.WriteAllText(shortcut, "");

        using (RegistryKey existing = Registry.LocalMachine.OpenSubKey(KeyPath))
            keyExisted = existing != null;
        using (RegistryKey key = Registry.LocalMachine.CreateSubKey(KeyPath))
        {
            key.SetValue("PATH", folder);
            using (RegistryKey options = key.CreateSubKey("Options"))
                options.SetValue("x", 1);
        }
    }

    public void Dispose()
    {
        if (Directory.Exists(folder)) Directory.Delete(folder, true);
        File.Delete(shortcut);
        if (keyExisted)
            using (RegistryKey key = Registry.LocalMachine.OpenSubKey(KeyPath, true))
            {
                key.DeleteValue("PATH", false);
                key.DeleteSubKeyTree("Options", false);
            }
        else
            Registry.LocalMachine.DeleteSubKeyTree(KeyPath, false);
    }

    static bool KeyHas(Func<RegistryKey, bool> test)
    {
        using (RegistryKey key = Registry.LocalMachine.OpenSubKey(KeyPath))
            return key != null && test(key);
    }

    static bool HasOptions(RegistryKey key)
    {
        using (RegistryKey options = key.OpenSubKey("Options"))
            return options != null;
    }

    [Fact]
    public void RemovesLegacyInstallButKeepsUnrelatedFiles()
    {
        string[] files = { "RallaTix.exe", "RallaTixUpdater.exe", "RallaTix.ini", "RallaTix.log" };
        string[] dirs = { "fr", "RallaTixITProCache" };
        foreach (string d in dirs) Directory.CreateDirectory(Path.Combine(folder, d, "sub"));
        foreach (string f in files) File.WriteAllText(Path.Combine(folder, f), f);
        File.WriteAllText(Path.Combine(folder, "fr", "sub", "strings.txt"), "x");
        string unrelated = Path.Combine(folder, "keep.txt");
        File.WriteAllText(unrelated, "keep");

        Assert.Equal(0, LegacyHomeUpdaterRemover.Main(new[] { folder }));

        foreach (string f in files) Assert.False(File.Exists(Path.Combine(folder, f)), f);
        foreach (string d in dirs) Assert.False(Directory.Exists(Path.Combine(folder, d)), d);
        Assert.True(File.Exists(unrelated));
        Assert.False(File.Exists(shortcut));
        Assert.False(KeyHas(k => k.GetValue("PATH") != null));
        Assert.False(KeyHas(HasOptions));
    }

    [Fact]
    public void NoArgumentReturnsMinusOne()
    {
        Assert.Equal(-1, LegacyHomeUpdaterRemover.Main(new string[0]));
    }

    [Fact]
    public void MissingFolderReturnsZeroAndTouchesNothing()
    {
        Assert.Equal(0, LegacyHomeUpdaterRemover.Main(new[] { folder }));

        Assert.True(File.Exists(shortcut));
        Assert.True(KeyHas(k => k.GetValue("PATH") != null));
        Assert.True(KeyHas(HasOptions));
    }
}
