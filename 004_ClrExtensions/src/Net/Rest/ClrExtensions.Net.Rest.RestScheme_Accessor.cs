/*
 * Wraps a RestScheme enum value so tests can read and set its underlying value__ field, and read
 * the Http and https members as static fields of the enum type. Besides attaching to an existing
 * value, a parameterless constructor creates a new instance of the enum type, which holds the
 * default underlying value of zero. Enum members are stored as static fields, so GetStaticField
 * can read them by name.
 */
namespace ClrExtensions.Net.Rest
{
    using System;
    using Microsoft.VisualStudio.TestTools.UnitTesting;
    
    
    /// <summary>
    ///Shadow class for ClrExtensions.Net.Rest.RestScheme
    ///</summary>
    [ShadowingAttribute(@"ClrExtensions.Net.Rest.RestScheme")]
    public class RestScheme_Accessor : BaseShadow
    {
        protected static PrivateType m_privateType;
        
        /// <summary>
        ///Initialize static members.
        ///</summary>
        static RestScheme_Accessor()
        {
            m_privateType = new PrivateType(@"ClrExtensions, Version=1.3.3214.3674, Culture=neutral, PublicKeyToken=null", @"ClrExtensions.Net.Rest.RestScheme");
        }
        
        /// <summary>
        ///Constructor.
        ///</summary>
        public RestScheme_Accessor(PrivateObject shadowed) : 
                base(shadowed)
        {
        }
        
        /// <summary>
        ///Constructor.
        ///</summary>
        public RestScheme_Accessor() : 
                base(new PrivateObject(m_privateType.ReferencedType, null))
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
        public static RestScheme_Accessor AttachShadow(object target)
        {
            return new RestScheme_Accessor(new PrivateObject(target, m_privateType));
        }
        
        [ShadowingAttribute("value__")]
        public int value__
        {
            get
            {
                // Reads the integer stored in the boxed enum held by the wrapper.
                return ((int)(this.m_privateObject.GetField("value__")));
            }
            set
            {
                // Writing value__ changes the boxed value the wrapper holds, so the stored integer
                // need not match a named member such as Http or https.
                this.m_privateObject.SetField("value__", value);
            }
        }
        
        [ShadowingAttribute("Http")]
        public static RestScheme Http
        {
            get
            {
                return ((RestScheme)(m_privateType.GetStaticField("Http")));
            }
        }
        
        [ShadowingAttribute("https")]
        public static RestScheme https
        {
            get
            {
                // The member is looked up by its exact name, so the lowercase https here must
                // match the field name in the enum.
                return ((RestScheme)(m_privateType.GetStaticField("https")));
            }
        }
    }
}
