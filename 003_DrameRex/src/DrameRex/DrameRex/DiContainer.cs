using System;
using System.Collections.Generic;

namespace DrameRex
{
    /// <summary>
    /// Maakt de objecten van de app: een geregistreerde implementatie van een interface, anders het type zelf.
    /// </summary>
    public static class DiContainer
    {
        static readonly Dictionary<Type, Type> implementaties = new Dictionary<Type, Type>();

        public static void Register<TInterface, TImplementatie>() where TImplementatie : TInterface
        {
            implementaties[typeof(TInterface)] = typeof(TImplementatie);
        }

        public static T Get<T>()
        {
            return (T)Activator.CreateInstance(implementaties.TryGetValue(typeof(T), out var type) ? type : typeof(T));
        }
    }
}
