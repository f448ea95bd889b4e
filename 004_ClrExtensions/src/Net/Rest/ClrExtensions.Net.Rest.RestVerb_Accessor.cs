/*
 * Wraps a RestVerb enum value so tests can read and set its underlying value__ field, and read its
 * four verb members Get, Post, Put and Delete as static fields of the enum type. A wrapper comes
 * from AttachShadow on an existing value, from a given PrivateObject, or from the parameterless
 * constructor. That constructor creates a fresh instance whose underlying value is zero. All
 * member access goes through the PrivateType set up once in the static constructor.
 */
namespace ClrExtensions.Net.Rest
{
    using System;
    using Microsoft.VisualStudio.TestTools.UnitTesting;
    
    
    /// <summary>
    ///Shadow class for ClrExtensions.Net.Rest.RestVerb
    ///</summary>
    [ShadowingAttribute(@"ClrExtensions.Net.Rest.RestVerb")]
    public class RestVerb_Accessor : BaseShadow
    {
        protected static PrivateType m_privateType;
        
        /// <summary>
        ///Initialize static members.
        ///</summary>
        static RestVerb_Accessor()
        {
            // The enum type is found by assembly display name and type name, so later reads fail
            // if that lookup does not resolve.
            m_privateType = new PrivateType(@"ClrExtensions, Version=1.3.3214.3674, Culture=neutral, PublicKeyToken=null", @"ClrExtensions.Net.Rest.RestVerb");
        }
        
        /// <summary>
        ///Constructor.
        ///</summary>
        public RestVerb_Accessor(PrivateObject shadowed) : 
                base(shadowed)
        {
        }
        
        /// <summary>
        ///Constructor.
        ///</summary>
        public RestVerb_Accessor() : 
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
        public static RestVerb_Accessor AttachShadow(object target)
        {
            return new RestVerb_Accessor(new PrivateObject(target, m_privateType));
        }
        
        [ShadowingAttribute("value__")]
        public int value__
        {
            get
            {
                // Reads the integer stored in the boxed enum; for a wrapper made by the
                // parameterless constructor this is zero until set.
                return ((int)(this.m_privateObject.GetField("value__")));
            }
            set
            {
                // Setting a number with no named member still succeeds, since an enum accepts any
                // value of its underlying type.
                this.m_privateObject.SetField("value__", value);
            }
        }
        
        [ShadowingAttribute("Get")]
        public static RestVerb Get
        {
            get
            {
                // Each verb member is read as a static field of the enum type and unboxed; a name
                // missing from the type fails the reflection lookup at run time, not at compile
                // time.
                return ((RestVerb)(m_privateType.GetStaticField("Get")));
            }
        }
        
        [ShadowingAttribute("Post")]
        public static RestVerb Post
        {
            get
            {
                return ((RestVerb)(m_privateType.GetStaticField("Post")));
            }
        }
        
        [ShadowingAttribute("Put")]
        public static RestVerb Put
        {
            get
            {
                return ((RestVerb)(m_privateType.GetStaticField("Put")));
            }
        }
        
        [ShadowingAttribute("Delete")]
        public static RestVerb Delete
        {
            get
            {
                // Together with Get, Post and Put, this lets a test feed each verb into
                // ToMethodString or a RestCall and compare results.
                return ((RestVerb)(m_privateType.GetStaticField("Delete")));
            }
        }
    }
}
