/*
 * Exposes the static ToMethodString and ToSchemeString helpers of ClrExtensions.RestExtension to
 * tests through MSTest reflection helpers. The static constructor binds one PrivateType to the
 * target type by assembly and type name. Every wrapper forwards through that shared instance: it
 * packs a parameter-type array and an argument array, then casts the returned object back to
 * string. AttachShadow wraps an existing target in a PrivateObject for instance access.
 */
namespace ClrExtensions
{
    using System;
    using ClrExtensions.Net.Rest;
    using Microsoft.VisualStudio.TestTools.UnitTesting;
    
    
    /// <summary>
    ///Shadow class for ClrExtensions.RestExtension
    ///</summary>
    [ShadowingAttribute(@"ClrExtensions.RestExtension")]
    public class RestExtension_Accessor : BaseShadow
    {
        /// <summary>
        /// Shared by every static wrapper and by AttachShadow; it is set once in the static
        /// constructor, before any static member runs.
        /// </summary>
        protected static PrivateType m_privateType;
        
        /// <summary>
        ///Initialize static members.
        ///</summary>
        static RestExtension_Accessor()
        {
            // The type is found by full assembly display name plus type name, so the lookup
            // depends on that assembly identity resolving at run time.
            m_privateType = new PrivateType(@"ClrExtensions, Version=1.3.3214.3674, Culture=neutral, PublicKeyToken=null", @"ClrExtensions.RestExtension");
        }
        
        /// <summary>
        ///Constructor.
        ///</summary>
        public RestExtension_Accessor(PrivateObject shadowed) : 
                base(shadowed)
        {
        }
        
        public static PrivateType ShadowedType
        {
            get
            {
                return m_privateType;
            }
        }
        
        /// <summary>
        ///AttachShadow.
        ///</summary>
        public static RestExtension_Accessor AttachShadow(object target)
        {
            return new RestExtension_Accessor(new PrivateObject(target, m_privateType));
        }
        
        [ShadowingAttribute("ToMethodString@1")]
        public static string ToMethodString(RestVerb value)
        {
            // The parameter type is given explicitly so InvokeStatic picks the overload taking one
            // RestVerb; the enum value is boxed into the argument array.
            System.Type[] parameterTypes = new System.Type[1];
            object[] arguments = new object[1];
            parameterTypes[0] = typeof(ClrExtensions.Net.Rest.RestVerb);
            arguments[0] = value;
            return ((string)(m_privateType.InvokeStatic("ToMethodString", parameterTypes, arguments)));
        }
        
        [ShadowingAttribute("ToSchemeString@1")]
        public static string ToSchemeString(RestScheme value)
        {
            System.Type[] parameterTypes = new System.Type[1];
            object[] arguments = new object[1];
            parameterTypes[0] = typeof(ClrExtensions.Net.Rest.RestScheme);
            arguments[0] = value;
            // The boxed result is cast to string, so a null return from the target comes back as
            // null rather than failing.
            return ((string)(m_privateType.InvokeStatic("ToSchemeString", parameterTypes, arguments)));
        }
    }
}
