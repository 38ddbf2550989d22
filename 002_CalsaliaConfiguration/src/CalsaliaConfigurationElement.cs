/*
 * A nested configuration element that holds a phone string and an email string.
 * InitializeProperties fills static descriptors that every instance shares. Each getter reads its
 * value through the base indexer, using its attribute's key.
 */
using System.Configuration;

namespace Calsalia.Configuration
{
    public class calsaliaConfigurationElement : ConfigurationElement
    {
        private static ConfigurationPropertyCollection calsaliaElementProperties;
        private static ConfigurationProperty phoneProperty;
        private static ConfigurationProperty emailProperty;
         
        /// <summary>
        /// Must run before the static fields are used, since they stay null until then. Each call
        /// replaces all three with new objects for every instance.
        /// </summary>
        public static void InitializeProperties()
        {  
            // Phone is required with an empty-string default; email below is optional with the
            // same default.
            phoneProperty = new ConfigurationProperty("phoneValue", typeof(string), string.Empty, ConfigurationPropertyOptions.IsRequired);
            emailProperty = new ConfigurationProperty("emailValue", typeof(string), string.Empty, ConfigurationPropertyOptions.None);
            
            calsaliaElementProperties = new ConfigurationPropertyCollection();
            calsaliaElementProperties.Add(phoneProperty);
            calsaliaElementProperties.Add(emailProperty);
        }

        [ConfigurationPropertyAttribute("phone")]
        public string PhoneValue
        {
            get
            {
                return ((string)(base["phone"]));
            }
        }

        [ConfigurationPropertyAttribute("email")]
        public string EmailValue
        {
            get
            {
                return ((string)(base["email"]));
            }
        }
    }
}
