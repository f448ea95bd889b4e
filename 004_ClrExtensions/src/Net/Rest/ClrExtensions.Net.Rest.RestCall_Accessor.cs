/*
 * Wraps a RestCall so tests can read its properties, call its URL-building and request-creating
 * methods, and read its private fields. All of these go through one PrivateObject, made by
 * AttachShadow or passed to the constructor. Each member packs a parameter-type array and an
 * argument array, calls Invoke or GetField on that object, and casts the boxed result to the
 * expected type. Reading a private field next to its property, such as m_Path next to Path, lets a
 * test compare stored state with what the property returns. The field wrappers have getters only,
 * so tests can observe this state but not change it here.
 */
namespace ClrExtensions.Net.Rest
{
    using System;
    using System.Net;
    using ClrExtensions;
    using Microsoft.VisualStudio.TestTools.UnitTesting;
    
    
    /// <summary>
    ///Shadow class for ClrExtensions.Net.Rest.RestCall
    ///</summary>
    [ShadowingAttribute(@"ClrExtensions.Net.Rest.RestCall")]
    public class RestCall_Accessor : BaseShadow
    {
        /// <summary>
        /// One PrivateType shared by all instances, set once in the static constructor before
        /// AttachShadow can use it.
        /// </summary>
        protected static PrivateType m_privateType;
        
        /// <summary>
        ///Initialize static members.
        ///</summary>
        static RestCall_Accessor()
        {
            m_privateType = new PrivateType(@"ClrExtensions, Version=1.3.3214.3674, Culture=neutral, PublicKeyToken=null", @"ClrExtensions.Net.Rest.RestCall");
        }
        
        /// <summary>
        ///Constructor.
        ///</summary>
        public RestCall_Accessor(PrivateObject shadowed) : 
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
        public static RestCall_Accessor AttachShadow(object target)
        {
            return new RestCall_Accessor(new PrivateObject(target, m_privateType));
        }
        
        [ShadowingAttribute("Path")]
        public string Path
        {
            [ShadowingAttribute("get_Path@0")]
            get
            {
                System.Type[] parameterTypes = new System.Type[0];
                object[] arguments = new object[0];
                // Property getters are reached by their get_ method names with empty arrays, which
                // select the parameterless accessor.
                return ((string)(this.m_privateObject.Invoke("get_Path", parameterTypes, arguments)));
            }
        }
        
        [ShadowingAttribute("Root")]
        public string Root
        {
            [ShadowingAttribute("get_Root@0")]
            get
            {
                System.Type[] parameterTypes = new System.Type[0];
                object[] arguments = new object[0];
                return ((string)(this.m_privateObject.Invoke("get_Root", parameterTypes, arguments)));
            }
        }
        
        [ShadowingAttribute("Scheme")]
        public RestScheme Scheme
        {
            [ShadowingAttribute("get_Scheme@0")]
            get
            {
                System.Type[] parameterTypes = new System.Type[0];
                object[] arguments = new object[0];
                // Enum results come back boxed from Invoke and are unboxed by this cast.
                return ((RestScheme)(this.m_privateObject.Invoke("get_Scheme", parameterTypes, arguments)));
            }
        }
        
        [ShadowingAttribute("HttpMethod")]
        public string HttpMethod
        {
            [ShadowingAttribute("get_HttpMethod@0")]
            get
            {
                System.Type[] parameterTypes = new System.Type[0];
                object[] arguments = new object[0];
                // HttpMethod returns a string, while Verb returns the enum, so a test can check
                // both forms of the same call side by side.
                return ((string)(this.m_privateObject.Invoke("get_HttpMethod", parameterTypes, arguments)));
            }
        }
        
        [ShadowingAttribute("Verb")]
        public RestVerb Verb
        {
            [ShadowingAttribute("get_Verb@0")]
            get
            {
                System.Type[] parameterTypes = new System.Type[0];
                object[] arguments = new object[0];
                return ((RestVerb)(this.m_privateObject.Invoke("get_Verb", parameterTypes, arguments)));
            }
        }
        
        /// <summary>
        ///ToUrlString
        ///</summary>
        [ShadowingAttribute("ToUrlString@0")]
        public string ToUrlString()
        {
            System.Type[] parameterTypes = new System.Type[0];
            object[] arguments = new object[0];
            // The URL text is built entirely by the wrapped RestCall; this wrapper only forwards
            // the call and casts the result.
            return ((string)(this.m_privateObject.Invoke("ToUrlString", parameterTypes, arguments)));
        }
        
        /// <summary>
        ///AddParameter
        ///</summary>
        [ShadowingAttribute("AddParameter@3")]
        public RestCall AddParameter(string name, string value, UrlEncodingMethod encoding)
        {
            // Three parameter types are listed so reflection picks the AddParameter overload
            // taking two strings and a UrlEncodingMethod; null name or value still match because
            // the type array, not the arguments, drives the lookup.
            System.Type[] parameterTypes = new System.Type[3];
            object[] arguments = new object[3];
            parameterTypes[0] = typeof(string);
            parameterTypes[1] = typeof(string);
            parameterTypes[2] = typeof(ClrExtensions.UrlEncodingMethod);
            arguments[0] = name;
            arguments[1] = value;
            arguments[2] = encoding;
            // The result is cast to the real RestCall type, not to this accessor, so further calls
            // chained on it go straight to RestCall rather than through the accessor.
            return ((RestCall)(this.m_privateObject.Invoke("AddParameter", parameterTypes, arguments)));
        }
        
        /// <summary>
        ///ToUri
        ///</summary>
        [ShadowingAttribute("ToUri@0")]
        public Uri ToUri()
        {
            System.Type[] parameterTypes = new System.Type[0];
            object[] arguments = new object[0];
            // Returns the Uri that the wrapped call builds; a test can compare it with ToUrlString
            // for the same state.
            return ((Uri)(this.m_privateObject.Invoke("ToUri", parameterTypes, arguments)));
        }
        
        /// <summary>
        ///ToString
        ///</summary>
        [ShadowingAttribute("ToString@0")]
        public override string ToString()
        {
            System.Type[] parameterTypes = new System.Type[0];
            object[] arguments = new object[0];
            return ((string)(this.m_privateObject.Invoke("ToString", parameterTypes, arguments)));
        }
        
        /// <summary>
        ///CreateHttpWebRequest
        ///</summary>
        [ShadowingAttribute("CreateHttpWebRequest@0")]
        public HttpWebRequest CreateHttpWebRequest()
        {
            System.Type[] parameterTypes = new System.Type[0];
            object[] arguments = new object[0];
            // Only returns the HttpWebRequest object built by the wrapped call; this wrapper does
            // not send it.
            return ((HttpWebRequest)(this.m_privateObject.Invoke("CreateHttpWebRequest", parameterTypes, arguments)));
        }
        
        [ShadowingAttribute("m_Verb")]
        public RestVerb m_Verb
        {
            get
            {
                // Field reads skip the property getters, so a test can check the stored verb
                // against what Verb and HttpMethod report.
                return ((RestVerb)(this.m_privateObject.GetField("m_Verb")));
            }
        }
        
        [ShadowingAttribute("m_Scheme")]
        public RestScheme m_Scheme
        {
            get
            {
                return ((RestScheme)(this.m_privateObject.GetField("m_Scheme")));
            }
        }
        
        [ShadowingAttribute("m_Root")]
        public string m_Root
        {
            get
            {
                // Stored root and path can be compared with Root, Path and the assembled URL.
                return ((string)(this.m_privateObject.GetField("m_Root")));
            }
        }
        
        [ShadowingAttribute("m_Path")]
        public string m_Path
        {
            get
            {
                return ((string)(this.m_privateObject.GetField("m_Path")));
            }
        }
        
        [ShadowingAttribute("m_Query")]
        public QueryParameterCollection m_Query
        {
            get
            {
                // Cast to the real QueryParameterCollection type, not
                // QueryParameterCollection_Accessor; wrap it with that accessor's AttachShadow to
                // reach its AddRange.
                return ((QueryParameterCollection)(this.m_privateObject.GetField("m_Query")));
            }
        }
    }
}
