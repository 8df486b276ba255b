/* Stands in for wininet.dll (Windows Internet API), which Linux lacks: the five calls that aursc's
   clsAppVari makes (InternetCheckConnectionA, InternetOpenA, InternetOpenUrlA, InternetReadFile,
   InternetCloseHandle), handing the network work on to libcurl. Mono loads it through aursc.dll.config.
   Handles are small integers (the callers declare them as 32-bit int), indexes into a table plus one.
   If WININET_REDIRECT=host:port is set, every address is connected to that host and port instead. */
#include <curl/curl.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define MAX_HANDLES 64
static struct { int used; char *agent; char *data; size_t len, pos; } tab[MAX_HANDLES];

static int new_handle(void)
{
    for (int i = 0; i < MAX_HANDLES; i++)
        if (!tab[i].used) { memset(&tab[i], 0, sizeof tab[i]); tab[i].used = 1; return i + 1; }
    return 0;
}

static int valid(int h) { return h > 0 && h <= MAX_HANDLES && tab[h - 1].used; }

static size_t keep(char *p, size_t size, size_t n, void *arg)
{
    int h = *(int *)arg;
    char *d = realloc(tab[h - 1].data, tab[h - 1].len + size * n);
    if (!d) return 0;
    memcpy(d + tab[h - 1].len, p, size * n);
    tab[h - 1].data = d;
    tab[h - 1].len += size * n;
    return size * n;
}

/* Runs one transfer to url: only the connection when h is 0, else the whole page into handle h. */
static int transfer(const char *url, int h, const char *agent, const char *headers)
{
    CURL *c = curl_easy_init();
    struct curl_slist *to = NULL, *hdr = NULL;
    const char *redirect = getenv("WININET_REDIRECT");
    char line[300];
    if (!c) return 0;
    curl_easy_setopt(c, CURLOPT_URL, url);
    curl_easy_setopt(c, CURLOPT_NOSIGNAL, 1L);
    curl_easy_setopt(c, CURLOPT_PROXY, "");
    curl_easy_setopt(c, CURLOPT_CONNECTTIMEOUT, 15L);
    if (redirect && *redirect) {
        snprintf(line, sizeof line, "::%s", redirect);
        to = curl_slist_append(NULL, line);
        curl_easy_setopt(c, CURLOPT_CONNECT_TO, to);
    }
    if (h) {
        char *copy = headers ? strdup(headers) : NULL;
        for (char *s = copy ? strtok(copy, "\r\n") : NULL; s; s = strtok(NULL, "\r\n"))
            hdr = curl_slist_append(hdr, s);
        free(copy);
        curl_easy_setopt(c, CURLOPT_HTTPHEADER, hdr);
        if (agent) curl_easy_setopt(c, CURLOPT_USERAGENT, agent);
        curl_easy_setopt(c, CURLOPT_WRITEFUNCTION, keep);
        curl_easy_setopt(c, CURLOPT_WRITEDATA, &h);
    } else {
        curl_easy_setopt(c, CURLOPT_CONNECT_ONLY, 1L);
    }
    CURLcode rc = curl_easy_perform(c);
    curl_easy_cleanup(c);
    curl_slist_free_all(to);
    curl_slist_free_all(hdr);
    return rc == CURLE_OK;
}

/* The flag FLAG_ICC_FORCE_CONNECTION asks for a real connection; one is always made here. */
int InternetCheckConnectionA(const char *url, int flags, int reserved)
{
    (void)flags; (void)reserved;
    return url ? transfer(url, 0, NULL, NULL) : 0;
}

/* Opens a session; connections are always direct (no proxy), so the proxy arguments go unused. */
int InternetOpenA(const char *agent, int access_type, const char *proxy, const char *bypass, int flags)
{
    (void)access_type; (void)proxy; (void)bypass; (void)flags;
    int h = new_handle();
    if (h && agent) tab[h - 1].agent = strdup(agent);
    return h;
}

/* Fetches the page at once (never from a cache) and returns a handle that InternetReadFile reads. */
int InternetOpenUrlA(int session, const char *url, const char *headers, int headers_len, int flags, int context)
{
    (void)headers_len; (void)flags; (void)context;
    if (!valid(session) || !url) return 0;
    int h = new_handle();
    if (h && !transfer(url, h, tab[session - 1].agent, headers)) {
        free(tab[h - 1].data);
        tab[h - 1].used = 0;
        return 0;
    }
    return h;
}

int InternetReadFile(int h, char *buffer, int to_read, int *read)
{
    if (read) *read = 0;
    if (!valid(h) || !buffer || to_read < 0) return 0;
    size_t n = tab[h - 1].len - tab[h - 1].pos;
    if (n > (size_t)to_read) n = (size_t)to_read;
    if (n) memcpy(buffer, tab[h - 1].data + tab[h - 1].pos, n);
    tab[h - 1].pos += n;
    if (read) *read = (int)n;
    return 1;
}

int InternetCloseHandle(int h)
{
    if (!valid(h)) return 0;
    free(tab[h - 1].agent);
    free(tab[h - 1].data);
    tab[h - 1].used = 0;
    return 1;
}
