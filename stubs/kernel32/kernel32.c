/* Stand-in for the Windows kernel32 functions GetPrivateProfileString and WritePrivateProfileString
   (not the real kernel32): the two ini file functions that CorbaClient.InitClient (src/priteria.2.vb)
   declares, over plain ini files. src/PriteRia.dll.config maps kernel32.dll to this library (Mono
   dllmap); Mono hands the strings over as UTF-8 and looks the names up without an A/W suffix first.
   GetPrivateProfileString fills the buffer with UTF-16LE and returns the count of characters.
   Build from the repo root:
   gcc -shared -fPIC -O2 -o stubs/kernel32/libkernel32.so stubs/kernel32/kernel32.c */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

struct found {
  const char *line, *line_end; /* the key's line (trimmed), when there */
  const char *val;             /* its value */
  const char *last;            /* end of the section's last line; NULL: no such section */
  char *names;                 /* with key NULL: the section's key names, each ended by a null */
  size_t n;
};

static char *read_file(const char *path, long *len) {
  FILE *f = fopen(path, "rb");
  char *s;
  if (!f) return NULL;
  fseek(f, 0, SEEK_END);
  *len = ftell(f);
  rewind(f);
  s = malloc(*len + 1);
  *len = (long)fread(s, 1, *len, f);
  s[*len] = 0;
  fclose(f);
  return s;
}

static void trim(const char **b, const char **e) {
  while (*b < *e && isspace((unsigned char)**b)) (*b)++;
  while (*e > *b && isspace((unsigned char)(*e)[-1])) (*e)--;
}

/* Names are compared without case, as Windows does (ASCII letters only here). */
static int same(const char *b, const char *e, const char *s) {
  return strlen(s) == (size_t)(e - b) && strncasecmp(b, s, e - b) == 0;
}

/* Walks the lines of text for key in section (first one wins); with key NULL collects all key names. */
static void scan(const char *p, const char *section, const char *key, struct found *f) {
  int in = 0;
  while (*p) {
    const char *b = p, *e = strchr(p, '\n'), *eq, *ne;
    if (!e) e = p + strlen(p);
    p = *e ? e + 1 : e;
    trim(&b, &e);
    if (b == e) continue;
    if (*b == '[') {
      const char *c = memchr(b, ']', e - b);
      in = c && section && same(b + 1, c, section);
      if (in) f->last = e;
      continue;
    }
    if (!in) continue;
    f->last = e;
    if (!(eq = memchr(b, '=', e - b))) continue;
    ne = eq;
    trim(&b, &ne);
    if (!key && f->names) {
      memcpy(f->names + f->n, b, ne - b);
      f->n += ne - b;
      f->names[f->n++] = 0;
    } else if (key && same(b, ne, key)) {
      f->line = b;
      f->line_end = e;
      for (f->val = eq + 1; f->val < e && isspace((unsigned char)*f->val); f->val++) {}
      return;
    }
  }
}

/* UTF-8 to UTF-16LE, at most max code units; returns how many were written. */
static int to_utf16(const unsigned char *s, size_t n, unsigned char *out, int max) {
  int k = 0;
  size_t i = 0;
  while (i < n && k < max) {
    unsigned long c = s[i++];
    int more = c >= 0xF0 ? 3 : c >= 0xE0 ? 2 : c >= 0xC0 ? 1 : 0;
    if (more) c &= 0x3F >> more;
    while (more-- > 0 && i < n) c = c << 6 | (s[i++] & 0x3F);
    if (c >= 0x10000) {
      if (k + 2 > max) break;
      out[2 * k] = (0xD800 | (c - 0x10000) >> 10) & 0xFF;
      out[2 * k++ + 1] = (0xD800 | (c - 0x10000) >> 10) >> 8;
      c = 0xDC00 | (c & 0x3FF);
    }
    out[2 * k] = c & 0xFF;
    out[2 * k++ + 1] = c >> 8 & 0xFF;
  }
  return k;
}

/* As Windows: a value is cut to size-1 characters and ended by a null; with key NULL the key names,
   each ended by a null, cut to size-2 and ended by one more null; a missing file or key gives
   the default. */
int GetPrivateProfileString(const char *section, const char *key, const char *def,
                            unsigned char *buf, int size, const char *file) {
  long len = 0;
  char *text = read_file(file, &len);
  struct found f = {0};
  const char *s = def ? def : "";
  size_t n = strlen(s);
  int k, limit = size - (key ? 1 : 2);
  if (limit < 0) {
    free(text);
    return 0;
  }
  if (!key) f.names = malloc(len + 1);
  if (text) scan(text, section, key, &f);
  if (!key) {
    s = f.names;
    n = f.n;
  } else if (f.line) {
    s = f.val;
    n = f.line_end - f.val;
  }
  k = to_utf16((const unsigned char *)s, n, buf, limit);
  memset(buf + 2 * k, 0, key ? 2 : 4);
  free(text);
  free(f.names);
  return k;
}

/* Changes key's line, or adds it at the end of its section, or adds the section at the end of the
   file (creating the file). Returns 0 when the file cannot be written. */
int WritePrivateProfileString(const char *section, const char *key, const char *value, const char *file) {
  long len = 0;
  char *text = read_file(file, &len);
  struct found f = {0};
  const char *at, *skip;
  FILE *out;
  if (!text) text = calloc(1, 1);
  scan(text, section, key, &f);
  at = f.line ? f.line : f.last ? f.last : text + len;
  skip = f.line ? f.line_end : at;
  if (!(out = fopen(file, "wb"))) {
    free(text);
    return 0;
  }
  fwrite(text, 1, at - text, out);
  if (!f.line && f.last) fputs("\r\n", out);
  if (!f.last) fprintf(out, "%s[%s]\r\n", len && text[len - 1] != '\n' ? "\r\n" : "", section);
  fprintf(out, "%s=%s%s", key, value, f.last ? "" : "\r\n");
  fwrite(skip, 1, text + len - skip, out);
  fclose(out);
  free(text);
  return 1;
}
