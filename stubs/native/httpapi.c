/*
 * Stand-in for httpapi.dll, the Windows HTTP Server API, for the calls ClrExtensions' HttpApi
 * module declares: HttpInitialize, HttpTerminate and the URL ACL part of HttpSetServiceConfiguration,
 * HttpDeleteServiceConfiguration and HttpQueryServiceConfiguration. Built with gcc into
 * libhttpapi.so, which Mono loads for DllImport("httpapi.dll").
 *
 * Reservations are kept in memory for the life of the process. Strings are UTF-16 (uint16_t),
 * as Mono marshals LPWStr fields. Results are the numbers of ClrExtensions' SystemErrorCode.
 */
#include <stdint.h>
#include <stdlib.h>
#include <string.h>

#define NO_ERROR                  0
#define ERROR_FILE_NOT_FOUND      2
#define ERROR_INVALID_HANDLE      6
#define ERROR_NOT_ENOUGH_MEMORY   8
#define ERROR_INVALID_PARAMETER   87
#define ERROR_INSUFFICIENT_BUFFER 122
#define ERROR_ALREADY_EXISTS      183
#define ERROR_NO_MORE_ITEMS       259

#define HTTP_INITIALIZE_SERVER 1u
#define HTTP_INITIALIZE_CONFIG 2u

enum { HttpServiceConfigIPListenList, HttpServiceConfigSSLCertInfo, HttpServiceConfigUrlAclInfo };
enum { HttpServiceConfigQueryExact, HttpServiceConfigQueryNext };

typedef struct { uint16_t major, minor; } HTTPAPI_VERSION;
typedef struct { uint16_t *pUrlPrefix; } HTTP_SERVICE_CONFIG_URLACL_KEY;
typedef struct { uint16_t *pStringSecurityDescriptor; } HTTP_SERVICE_CONFIG_URLACL_PARAM;
typedef struct {
    HTTP_SERVICE_CONFIG_URLACL_KEY KeyDesc;
    HTTP_SERVICE_CONFIG_URLACL_PARAM ParamDesc;
} HTTP_SERVICE_CONFIG_URLACL_SET;
typedef struct {
    int32_t QueryDesc;
    HTTP_SERVICE_CONFIG_URLACL_KEY KeyDesc;
    uint32_t dwToken;
} HTTP_SERVICE_CONFIG_URLACL_QUERY;

typedef struct { uint16_t *url, *sddl; } reservation;

static reservation *reservations;
static size_t count, capacity;
static int config_users, server_users;

static size_t wlen(const uint16_t *s) { size_t n = 0; while (s[n]) n++; return n; }

static uint16_t *wdup(const uint16_t *s)
{
    size_t bytes = (wlen(s) + 1) * sizeof(uint16_t);
    uint16_t *copy = malloc(bytes);
    if (copy) memcpy(copy, s, bytes);
    return copy;
}

static long find(const uint16_t *url)
{
    size_t n = wlen(url);
    for (size_t i = 0; i < count; i++)
        if (wlen(reservations[i].url) == n && !memcmp(reservations[i].url, url, n * sizeof(uint16_t)))
            return (long)i;
    return -1;
}

/* The configuration calls need HttpInitialize with HTTP_INITIALIZE_CONFIG and a URL ACL key. */
static uint32_t check(void *info, int length, int needed, int configId)
{
    if (!config_users) return ERROR_INVALID_HANDLE;
    if (configId != HttpServiceConfigUrlAclInfo || !info || length < needed) return ERROR_INVALID_PARAMETER;
    return NO_ERROR;
}

uint32_t HttpInitialize(HTTPAPI_VERSION version, uint32_t flags, void *reserved)
{
    if (version.major < 1 || version.major > 2 || reserved) return ERROR_INVALID_PARAMETER;
    if (!flags || flags & ~(HTTP_INITIALIZE_SERVER | HTTP_INITIALIZE_CONFIG)) return ERROR_INVALID_PARAMETER;
    if (flags & HTTP_INITIALIZE_CONFIG) config_users++;
    if (flags & HTTP_INITIALIZE_SERVER) server_users++;
    return NO_ERROR;
}

uint32_t HttpTerminate(uint32_t flags, void *reserved)
{
    if (reserved || !flags || flags & ~(HTTP_INITIALIZE_SERVER | HTTP_INITIALIZE_CONFIG)) return ERROR_INVALID_PARAMETER;
    if ((flags & HTTP_INITIALIZE_CONFIG && !config_users) || (flags & HTTP_INITIALIZE_SERVER && !server_users))
        return ERROR_INVALID_PARAMETER;
    if (flags & HTTP_INITIALIZE_CONFIG) config_users--;
    if (flags & HTTP_INITIALIZE_SERVER) server_users--;
    return NO_ERROR;
}

uint32_t HttpSetServiceConfiguration(void *service, int configId, HTTP_SERVICE_CONFIG_URLACL_SET *info,
                                     int length, void *overlapped)
{
    uint32_t result = check(info, length, sizeof *info, configId);
    if (result) return result;
    if (!info->KeyDesc.pUrlPrefix || !info->ParamDesc.pStringSecurityDescriptor) return ERROR_INVALID_PARAMETER;
    if (find(info->KeyDesc.pUrlPrefix) >= 0) return ERROR_ALREADY_EXISTS;

    if (count == capacity) {
        size_t grown = capacity ? capacity * 2 : 8;
        reservation *more = realloc(reservations, grown * sizeof *more);
        if (!more) return ERROR_NOT_ENOUGH_MEMORY;
        reservations = more;
        capacity = grown;
    }
    reservation added = { wdup(info->KeyDesc.pUrlPrefix), wdup(info->ParamDesc.pStringSecurityDescriptor) };
    if (!added.url || !added.sddl) {
        free(added.url);
        free(added.sddl);
        return ERROR_NOT_ENOUGH_MEMORY;
    }
    reservations[count++] = added;
    return NO_ERROR;
}

uint32_t HttpDeleteServiceConfiguration(void *service, int configId, HTTP_SERVICE_CONFIG_URLACL_SET *info,
                                        int length, void *overlapped)
{
    uint32_t result = check(info, length, sizeof *info, configId);
    if (result) return result;
    if (!info->KeyDesc.pUrlPrefix) return ERROR_INVALID_PARAMETER;
    long i = find(info->KeyDesc.pUrlPrefix);
    if (i < 0) return ERROR_FILE_NOT_FOUND;

    free(reservations[i].url);
    free(reservations[i].sddl);
    memmove(&reservations[i], &reservations[i + 1], (count - i - 1) * sizeof *reservations);
    count--;
    return NO_ERROR;
}

/*
 * Writes the HTTP_SERVICE_CONFIG_URLACL_SET followed by its two strings into the output buffer.
 * *returnLength always receives the size needed; a buffer shorter than that gives
 * ERROR_INSUFFICIENT_BUFFER and is left alone.
 */
uint32_t HttpQueryServiceConfiguration(void *service, int configId, HTTP_SERVICE_CONFIG_URLACL_QUERY *query,
                                       int queryLength, void *output, int outputLength, int *returnLength,
                                       void *overlapped)
{
    uint32_t result = check(query, queryLength, sizeof *query, configId);
    if (result) return result;

    long i;
    if (query->QueryDesc == HttpServiceConfigQueryExact) {
        if (!query->KeyDesc.pUrlPrefix) return ERROR_INVALID_PARAMETER;
        if ((i = find(query->KeyDesc.pUrlPrefix)) < 0) return ERROR_FILE_NOT_FOUND;
    } else if (query->QueryDesc == HttpServiceConfigQueryNext) {
        if (query->dwToken >= count) return ERROR_NO_MORE_ITEMS;
        i = (long)query->dwToken;
    } else {
        return ERROR_INVALID_PARAMETER;
    }

    size_t urlBytes = (wlen(reservations[i].url) + 1) * sizeof(uint16_t);
    size_t sddlBytes = (wlen(reservations[i].sddl) + 1) * sizeof(uint16_t);
    size_t needed = sizeof(HTTP_SERVICE_CONFIG_URLACL_SET) + urlBytes + sddlBytes;
    if (returnLength) *returnLength = (int)needed;
    if (!output || outputLength < 0 || (size_t)outputLength < needed) return ERROR_INSUFFICIENT_BUFFER;

    HTTP_SERVICE_CONFIG_URLACL_SET *set = output;
    uint16_t *url = (uint16_t *)(set + 1);
    uint16_t *sddl = (uint16_t *)((char *)url + urlBytes);
    memcpy(url, reservations[i].url, urlBytes);
    memcpy(sddl, reservations[i].sddl, sddlBytes);
    set->KeyDesc.pUrlPrefix = url;
    set->ParamDesc.pStringSecurityDescriptor = sddl;
    return NO_ERROR;
}
