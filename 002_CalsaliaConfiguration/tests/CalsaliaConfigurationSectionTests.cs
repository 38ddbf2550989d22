/*
 * Tests check how the calsalia section reads attributes by writing a small config file, loading it
 * through the configuration system, and asserting on the typed values.
 */
using System.Configuration;
using System.IO;
using Calsalia.Configuration;
using Xunit;

public class CalsaliaConfigurationSectionTests
{
    private static CalsaliaConfigurationSection Read(string calsalia)
    {
        string path = Path.GetTempFileName();
        // The section is registered under configSections so that GetSection can build the section
        // type from the named assembly; the given fragment is placed after it inside the root
        // element.
        File.WriteAllText(path, "<configuration><configSections>" +
            "<section name=\"calsalia\" type=\"Calsalia.Configuration.CalsaliaConfigurationSection, CalsaliaConfiguration\" />" +
            "</configSections>" + calsalia + "</configuration>");
        var map = new ExeConfigurationFileMap { ExeConfigFilename = path };
        var config = ConfigurationManager.OpenMappedExeConfiguration(map, ConfigurationUserLevel.None);
        // GetSection returns a general section object, which is cast to the typed section.
        return (CalsaliaConfigurationSection)config.GetSection("calsalia");
    }

    [Fact]
    public void AbsentIsManAndEmailReadAsFalseAndEmpty()
    {
        var section = Read("<calsalia nameValue=\"A\" birthdayValue=\"2000-01-02\"><calsaliaElement phone=\"1\" /></calsalia>");

        Assert.False(section.isManValue);
        Assert.Equal(string.Empty, section.CalsaliaElementValue.EmailValue);
    }

    [Fact]
    public void BirthdayThatIsNoDateRaises()
    {
        // The lambda covers both loading and reading the property, so the expected error may come
        // from either step.
        Assert.Throws<ConfigurationErrorsException>(() =>
            Read("<calsalia nameValue=\"A\" birthdayValue=\"not a date\" />").BirthdayValue);
    }
}
