/*
 * A custom configuration section that exposes a name, a man flag, a birthday and a nested
 * phone/email element. InitializeProperties builds static descriptors with their types, defaults
 * and required flags, and all instances share them. Each read-only getter casts the base indexer's
 * value for its key to the property's type.
 */
using System;
using System.Configuration;

namespace Calsalia.Configuration
{
    /// <summary>
    /// Custom section whose properties are read through the indexer by the attribute names
    /// "nameValue", "isManValue", "birthdayValue" and "calsaliaElement".
    /// </summary>
    public class CalsaliaConfigurationSection : ConfigurationSection
    {
        private static ConfigurationPropertyCollection calsaliaProperties;
        private static ConfigurationProperty nameProperty;
        private static ConfigurationProperty isManProperty;
        private static ConfigurationProperty birthdayProperty;
        private static ConfigurationProperty calsaliaElement;
           
        /// <summary>
        /// Must be called before the static descriptor fields are used, since nothing else here
        /// assigns them. Repeated calls replace them.
        /// </summary>
        public static void InitializeProperties()
        {
            nameProperty = new ConfigurationProperty("nameValue", typeof(string), string.Empty, ConfigurationPropertyOptions.IsRequired);
            isManProperty = new ConfigurationProperty("isManValue", typeof(Boolean), false, ConfigurationPropertyOptions.None);
            // Its default is null, unlike the string and Boolean defaults above.
            birthdayProperty = new ConfigurationProperty("birthdayValue", typeof(System.DateTime), null, ConfigurationPropertyOptions.None);
            // Marked required here, while the attribute on CalsaliaElementValue does not set
            // IsRequired.
            calsaliaElement = new ConfigurationProperty("calsaliaElement", typeof(calsaliaConfigurationElement), null, ConfigurationPropertyOptions.IsRequired);

            calsaliaProperties = new ConfigurationPropertyCollection();
            calsaliaProperties.Add(nameProperty);
            calsaliaProperties.Add(isManProperty);
            calsaliaProperties.Add(birthdayProperty);
            calsaliaProperties.Add(calsaliaElement);
        }

        [ConfigurationPropertyAttribute("nameValue", IsRequired = true)]
        public string NameValue
        {
            get
            {
                return ((String)(this["nameValue"]));
            }
        }

        [ConfigurationPropertyAttribute("isManValue")]
        public Boolean isManValue
        {
            get
            {
                // Unboxing to Boolean throws if the indexer returns null; it does not yield false.
                return ((Boolean)(this["isManValue"]));
            }
        }

        [ConfigurationPropertyAttribute("birthdayValue")]
        public System.DateTime BirthdayValue
        {
            get
            {
                // Unboxing to DateTime throws if the indexer yields null, so the descriptor's null
                // default gives no DateTime fallback.
                return ((DateTime)(this["birthdayValue"]));
            }
        }

        [ConfigurationPropertyAttribute("calsaliaElement")]
        public calsaliaConfigurationElement CalsaliaElementValue
        {
            get
            {
                // Returns the nested element whose PhoneValue and EmailValue getters hold the
                // contact strings.
                return ((calsaliaConfigurationElement)(this["calsaliaElement"]));
            }
        }
    }
}
