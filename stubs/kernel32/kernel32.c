/* Stand-in for the two INI-file functions of Windows' kernel32.dll that src/IniInterop/CoreModule.vb
   declares; built into libkernel32.so beside App.exe on non-Windows systems, where Mono loads it. */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

typedef struct {
    long key_start, key_end; /* the line holding the key, key_start -1 when it is missing */
    long ins;                /* just after the section's last non-blank line, -1 when no section */
    const char *val;
    size_t vlen;
} hit;

static char *load(const char *file, long *len)
{
    FILE *f = fopen(file, "rb");
    char *buf;
    *len = 0;
    if (!f) return NULL;
    fseek(f, 0, SEEK_END);
    *len = ftell(f);
    rewind(f);
    buf = malloc(*len + 1);
    *len = (long)fread(buf, 1, *len, f);
    fclose(f);
    return buf;
}

static void trim(const char **s, size_t *n)
{
    while (*n && isspace((unsigned char)**s)) (*s)++, (*n)--;
    while (*n && isspace((unsigned char)(*s)[*n - 1])) (*n)--;
}

static int same(const char *s, size_t n, const char *name)
{
    return strlen(name) == n && strncasecmp(s, name, n) == 0;
}

static void find(const char *buf, long len, const char *section, const char *key, hit *h)
{
    int in = 0;
    long p = 0, e, next;
    h->key_start = h->ins = -1;
    while (p < len) {
        const char *s = buf + p, *k, *eq;
        size_t n, kn;
        for (e = p; e < len && buf[e] != '\n'; e++) {}
        next = e < len ? e + 1 : e;
        n = (size_t)(e - p);
        trim(&s, &n);
        eq = n ? memchr(s, s[0] == '[' ? ']' : '=', n) : NULL;
        if (n && s[0] == '[') {
            if (in) return;
            k = s + 1;
            kn = eq ? (size_t)(eq - k) : n - 1;
            trim(&k, &kn);
            in = same(k, kn, section);
            if (in) h->ins = next;
        } else if (in && n) {
            h->ins = next;
            k = s;
            kn = eq ? (size_t)(eq - s) : 0;
            trim(&k, &kn);
            if (eq && same(k, kn, key)) {
                h->key_start = p;
                h->key_end = next;
                h->val = eq + 1;
                h->vlen = (size_t)(s + n - h->val);
                trim(&h->val, &h->vlen);
                return;
            }
        }
        p = next;
    }
}

int GetPrivateProfileStringA(const char *section, const char *key, const char *def, char *out, int size,
                             const char *file)
{
    long len;
    char *buf = load(file, &len);
    const char *v = def ? def : "";
    size_t n;
    hit h;
    find(buf, len, section, key, &h);
    if (h.key_start >= 0) {
        v = h.val;
        n = h.vlen;
    } else n = strlen(v);
    if (size <= 0) n = 0;
    else {
        if (n > (size_t)size - 1) n = (size_t)size - 1;
        memcpy(out, v, n);
        out[n] = 0;
    }
    free(buf);
    return (int)n;
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *value, const char *file)
{
    long len, cut, resume;
    char *buf = load(file, &len);
    FILE *f;
    int ok;
    hit h;
    find(buf, len, section, key, &h);
    f = fopen(file, "wb");
    if (!f) {
        free(buf);
        return 0;
    }
    cut = h.key_start >= 0 ? h.key_start : h.ins >= 0 ? h.ins : len;
    resume = h.key_start >= 0 ? h.key_end : cut;
    fwrite(buf, 1, (size_t)cut, f);
    if (cut > 0 && buf[cut - 1] != '\n') fputc('\n', f);
    if (h.ins < 0) fprintf(f, "[%s]\n", section);
    fprintf(f, "%s=%s\n", key, value);
    fwrite(buf + resume, 1, (size_t)(len - resume), f);
    ok = fclose(f) == 0;
    free(buf);
    return ok;
}
