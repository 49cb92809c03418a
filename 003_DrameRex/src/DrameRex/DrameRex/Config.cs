using FenveVel.ServiceModel;

namespace DrameRex
{
    /// <summary>
    /// De instellingen van de app en de gegevens van de club.
    /// </summary>
    public static class Config
    {
        /// <summary>
        /// The base URL of the FenveVel API.
        /// </summary>
        public static string ApiUrl { get; set; }

        /// <summary>
        /// The code of the club whose app this is.
        /// </summary>
        public static string KlantAfkorting { get; set; }

        /// <summary>
        /// Filled by App.Start; null when the API could not give them.
        /// </summary>
        public static KlantDetailsResponse KlantDetails { get; set; }
    }
}
