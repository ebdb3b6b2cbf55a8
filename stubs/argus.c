/*
 * Stand-in for the PDF engine DLL (Argus.dll) that src/ArgusSDK.vb declares, which cannot be had
 * here. A small working replacement that reads PDFs through Debian's poppler-glib, with only the
 * functions the program calls. src/App.config maps the DLL and each decorated alias to it.
 *
 * Engine and document handles are small nonzero numbers; 0 means failure. Strings come in as
 * char ** (UTF-8); every failure records an error for icnErrorGetText and icnErrorGetStdText.
 */
#include <errno.h>
#include <poppler.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

typedef void (*ProgMsg)(int level, const gunichar2 *text); /* text is a BSTR */
typedef void (*ProgGauge)(int percent);
typedef int (*ProgCancel)(void);

enum { ERR_NONE, ERR_HANDLE, ERR_NOT_FOUND, ERR_CONFIG, ERR_PASSWORD, ERR_DOCUMENT, ERR_RANGE,
       ERR_OUTPUT, ERR_CANCELLED };
static const char *std_texts[] = { "No error", "Invalid handle", "File not found",
    "Bad configuration", "Wrong password", "Cannot read document", "Bad page range",
    "Cannot write output", "Cancelled" };

typedef struct {
    GHashTable *config; /* name=value lines of the configuration file */
    GHashTable *macros; /* values added with icnArgusValueAdd, used as $(name) */
    ProgMsg msg;
    ProgGauge gauge;
    ProgCancel cancel;
} Engine;

typedef struct {
    PopplerDocument *pdf;
    int pages;
    char **texts; /* filled by icnArgusDocAnalyse */
} Doc;

#define MAX_HANDLES 1024
static Engine *engines[MAX_HANDLES];
static Doc *docs[MAX_HANDLES];
static char *password; /* for the PDFs opened next */
static int error_kind;
static char error_detail[1024];

static void set_error(int kind, const char *detail)
{
    error_kind = kind;
    g_strlcpy(error_detail, detail ? detail : "", sizeof error_detail);
}

/* Writes text into the caller's buffer, at most len bytes and no more than it holds, in whole
 * characters; returns the number of characters written. */
static short fill(char **buffer, int len, const char *text)
{
    if (!buffer || !*buffer)
        return 0;
    size_t room = strlen(*buffer), used = 0;
    if (len >= 0 && (size_t)len < room)
        room = len;
    short chars = 0;
    while (text[used]) {
        size_t next = g_utf8_next_char(text + used) - text;
        if (next > room)
            break;
        used = next;
        chars++;
    }
    memcpy(*buffer, text, used);
    return chars;
}

static int new_handle(void **table, void *item)
{
    for (int i = 0; i < MAX_HANDLES; i++)
        if (!table[i]) {
            table[i] = item;
            return i + 1;
        }
    set_error(ERR_HANDLE, "too many open handles");
    return 0;
}

static void *lookup(void **table, int handle)
{
    if (handle >= 1 && handle <= MAX_HANDLES && table[handle - 1])
        return table[handle - 1];
    char detail[32];
    g_snprintf(detail, sizeof detail, "handle %d", handle);
    set_error(ERR_HANDLE, detail);
    return NULL;
}

static void message(Engine *e, int level, const char *text)
{
    if (!e->msg)
        return;
    glong n = 0;
    gunichar2 *utf16 = g_utf8_to_utf16(text, -1, NULL, &n, NULL);
    guint32 *bstr = g_malloc(4 + 2 * (n + 1));
    bstr[0] = (guint32)(2 * n);
    memcpy(bstr + 1, utf16, 2 * (n + 1));
    e->msg(level, (gunichar2 *)(bstr + 1));
    g_free(bstr);
    g_free(utf16);
}

static PopplerDocument *open_pdf(const char *filename)
{
    if (!g_file_test(filename, G_FILE_TEST_IS_REGULAR)) {
        set_error(ERR_NOT_FOUND, filename);
        return NULL;
    }
    char *path = g_canonicalize_filename(filename, NULL);
    char *uri = g_filename_to_uri(path, NULL, NULL);
    GError *err = NULL;
    PopplerDocument *pdf = poppler_document_new_from_file(uri, password, &err);
    if (!pdf) {
        set_error(g_error_matches(err, POPPLER_ERROR, POPPLER_ERROR_ENCRYPTED) ? ERR_PASSWORD
                                                                                : ERR_DOCUMENT,
                  filename);
        g_error_free(err);
    }
    g_free(uri);
    g_free(path);
    return pdf;
}

static int check_range(int start, int end, int pages)
{
    if (start >= 0 && start < pages && end >= start && end < pages)
        return 1;
    char detail[64];
    g_snprintf(detail, sizeof detail, "pages %d to %d of %d", start + 1, end + 1, pages);
    set_error(ERR_RANGE, detail);
    return 0;
}

/* Reads pages start to end, reporting each and asking cancel before it; hands each page's text to
 * take. Returns 0, or -1 when cancelled. */
static int read_pages(Engine *e, PopplerDocument *pdf, int start, int end,
                      void (*take)(void *, int, char *), void *to)
{
    int pages = poppler_document_get_n_pages(pdf);
    for (int i = start; i <= end; i++) {
        if (e->cancel && e->cancel()) {
            set_error(ERR_CANCELLED, "before page");
            return -1;
        }
        char status[64];
        g_snprintf(status, sizeof status, "Page %d of %d", i + 1, pages);
        message(e, 0, status);
        PopplerPage *page = poppler_document_get_page(pdf, i);
        char *text = poppler_page_get_text(page);
        g_object_unref(page);
        take(to, i, text ? text : g_strdup(""));
        if (e->gauge)
            e->gauge((i - start + 1) * 100 / (end - start + 1));
    }
    return 0;
}

short icnArgusGetVersionVB(char **message_)
{
    char *version = g_strdup_printf("Argus engine stand-in 1.0 (poppler %s)", poppler_get_version());
    short len = fill(message_, -1, version);
    g_free(version);
    return len;
}

int icnArgusCreateVB(void)
{
    Engine *e = g_new0(Engine, 1);
    e->config = g_hash_table_new_full(g_str_hash, g_str_equal, g_free, g_free);
    e->macros = g_hash_table_new_full(g_str_hash, g_str_equal, g_free, g_free);
    int handle = new_handle((void **)engines, e);
    if (!handle) {
        g_hash_table_destroy(e->config);
        g_hash_table_destroy(e->macros);
        g_free(e);
    }
    return handle;
}

void icnArgusDestroyVB(int va)
{
    Engine *e = lookup((void **)engines, va);
    if (!e)
        return;
    g_hash_table_destroy(e->config);
    g_hash_table_destroy(e->macros);
    g_free(e);
    engines[va - 1] = NULL;
}

void ipSetUserPasswordVB(char **pw)
{
    g_free(password);
    password = pw && *pw && **pw ? g_strdup(*pw) : NULL;
}

/* name=value lines; blank lines and lines starting with # are skipped. */
short icnArgusLoadConfigsVB(int va, char **filename)
{
    Engine *e = lookup((void **)engines, va);
    if (!e)
        return -1;
    const char *name = filename && *filename ? *filename : "";
    char *contents;
    if (!g_file_get_contents(name, &contents, NULL, NULL)) {
        set_error(errno == ENOENT || !*name ? ERR_NOT_FOUND : ERR_CONFIG, name);
        return -1;
    }
    char **lines = g_strsplit(contents, "\n", -1);
    int line = 0;
    for (; lines[line]; line++) {
        char *text = g_strstrip(lines[line]);
        if (!*text || *text == '#')
            continue;
        char *equals = strchr(text, '=');
        if (!equals)
            break;
        *equals = '\0';
        g_hash_table_replace(e->config, g_strdup(g_strstrip(text)),
                             g_strdup(g_strstrip(equals + 1)));
    }
    int bad = lines[line] != NULL;
    if (bad) {
        char *detail = g_strdup_printf("%s line %d has no '='", name, line + 1);
        set_error(ERR_CONFIG, detail);
        g_free(detail);
    }
    g_strfreev(lines);
    g_free(contents);
    return bad ? -1 : 0;
}

short icnArgusValueAddVB(int va, char **key, char **value)
{
    Engine *e = lookup((void **)engines, va);
    if (!e)
        return -1;
    g_hash_table_replace(e->macros, g_strdup(*key), g_strdup(*value ? *value : ""));
    return 0;
}

void icnArgusSetProgressVB(int va, ProgMsg msg, ProgGauge gauge, ProgCancel cancel)
{
    Engine *e = lookup((void **)engines, va);
    if (!e)
        return;
    e->msg = msg;
    e->gauge = gauge;
    e->cancel = cancel;
}

/* The configuration's value for name with each $(macro) replaced; NULL if either is missing. */
static char *config_value(Engine *e, const char *name)
{
    const char *value = g_hash_table_lookup(e->config, name);
    if (!value) {
        char *detail = g_strdup_printf("no %s in the configuration", name);
        set_error(ERR_CONFIG, detail);
        g_free(detail);
        return NULL;
    }
    GString *out = g_string_new(NULL);
    for (const char *p = value; *p;) {
        const char *close = strchr(p, ')');
        if (p[0] == '$' && p[1] == '(' && close) {
            char *macro = g_strndup(p + 2, close - p - 2);
            const char *found = g_hash_table_lookup(e->macros, macro);
            if (!found) {
                char *detail = g_strdup_printf("no macro $(%s)", macro);
                set_error(ERR_CONFIG, detail);
                g_free(detail);
                g_free(macro);
                return g_string_free(out, TRUE);
            }
            g_string_append(out, found);
            g_free(macro);
            p = close + 1;
        } else {
            g_string_append_c(out, *p++);
        }
    }
    return g_string_free(out, FALSE);
}

static void write_page(void *to, int index, char *text)
{
    char *escaped = g_markup_escape_text(text, -1);
    fprintf(to, "<div class=\"page\" id=\"page%d\"><pre>%s</pre></div>\n", index + 1, escaped);
    g_free(escaped);
    g_free(text);
}

/* Writes the text of pages start to end (0-based; the end is kept inside the document) into the
 * HTML file that the configuration's outputFile names. */
short icnArgusExtractVB(int va, char **filename, int start, int end)
{
    Engine *e = lookup((void **)engines, va);
    if (!e)
        return -1;
    char *output = config_value(e, "outputFile");
    if (!output)
        return -1;
    short result = -1;
    PopplerDocument *pdf = open_pdf(*filename);
    int pages = pdf ? poppler_document_get_n_pages(pdf) : 0;
    if (end >= pages)
        end = pages - 1;
    if (pdf && check_range(start, end, pages)) {
        FILE *html = fopen(output, "w");
        if (!html) {
            set_error(ERR_OUTPUT, output);
        } else {
            fputs("<html>\n<head><meta charset=\"utf-8\"></head>\n<body>\n", html);
            result = read_pages(e, pdf, start, end, write_page, html);
            fputs("</body>\n</html>\n", html);
            fclose(html);
            if (result == 0) {
                char *wrote = g_strdup_printf("Wrote %s", output);
                message(e, 1, wrote);
                g_free(wrote);
            } else {
                remove(output);
            }
        }
    }
    if (pdf)
        g_object_unref(pdf);
    g_free(output);
    return result;
}

int icnArgusDocCreateVB(int va, char **filename)
{
    if (!lookup((void **)engines, va))
        return 0;
    PopplerDocument *pdf = open_pdf(*filename);
    if (!pdf)
        return 0;
    Doc *doc = g_new0(Doc, 1);
    doc->pdf = pdf;
    doc->pages = poppler_document_get_n_pages(pdf);
    doc->texts = g_new0(char *, doc->pages);
    int handle = new_handle((void **)docs, doc);
    if (!handle) {
        g_object_unref(pdf);
        g_free(doc->texts);
        g_free(doc);
    }
    return handle;
}

short icnDocGetPageCountVB(int handle)
{
    Doc *doc = lookup((void **)docs, handle);
    return doc ? doc->pages : 0;
}

static void keep_text(void *to, int index, char *text)
{
    Doc *doc = to;
    g_free(doc->texts[index]);
    doc->texts[index] = text;
}

/* Checks the range (0-based) and reads the text of its pages. */
short icnArgusDocAnalyseVB(int va, int handle, int start, int end)
{
    Engine *e = lookup((void **)engines, va);
    Doc *doc = e ? lookup((void **)docs, handle) : NULL;
    if (!doc || !check_range(start, end, doc->pages))
        return -1;
    return read_pages(e, doc->pdf, start, end, keep_text, doc);
}

/* A malloc'd copy of the page's analysed text; the caller frees it. */
char *icnArgusDocGetiTextVB(int va, int handle, int page)
{
    Doc *doc = lookup((void **)engines, va) ? lookup((void **)docs, handle) : NULL;
    if (!doc || !check_range(page, page, doc->pages))
        return NULL;
    if (!doc->texts[page]) {
        set_error(ERR_RANGE, "page not analysed");
        return NULL;
    }
    return strdup(doc->texts[page]);
}

void icnDestroyTextVB(char **text)
{
    free(*text);
    *text = NULL;
}

void icnDocDestroyVB(int handle)
{
    Doc *doc = lookup((void **)docs, handle);
    if (!doc)
        return;
    for (int i = 0; i < doc->pages; i++)
        g_free(doc->texts[i]);
    g_free(doc->texts);
    g_object_unref(doc->pdf);
    g_free(doc);
    docs[handle - 1] = NULL;
}

short icnErrorGetTextVB(char **text, int len)
{
    return fill(text, len, error_detail);
}

short icnErrorGetStdTextVB(char **text, int len)
{
    return fill(text, len, std_texts[error_kind]);
}
