/* Stand-in for UNLHA32.DLL: Unlha(hwnd, cmd, out, size) as KyoteiVote6 and its updater call it.
   "e [-switches] <archive> [<destdir>\]" extracts every file of the archive (stored folders
   dropped, as LHA's e does) into destdir, for real through liblhasa. Mono loads libunlha32.so
   for Lib "unlha32.dll". Returns 0 on success; a short report goes into out. */
#define _GNU_SOURCE
#include <ctype.h>
#include <stdarg.h>
#include <stdio.h>
#include <string.h>
#include <strings.h>
#include <lha_reader.h>

static int report(char *out, int size, int rc, const char *fmt, ...)
{
	va_list ap;

	if (out && size > 0) {
		va_start(ap, fmt);
		vsnprintf(out, size, fmt, ap);
		va_end(ap);
	}
	return rc;
}

/* liblhasa lowers all-caps MS-DOS names; UNLHA32 keeps the name as stored. */
static const char *stored_name(LHAFileHeader *h, char *up, size_t n)
{
	size_t i, len = strlen(h->filename);

	for (i = 0; i <= len && i < n; i++)
		up[i] = toupper((unsigned char) h->filename[i]);
	return len < n && memmem(h->raw_data, h->raw_data_len, up, len) ? up : h->filename;
}

int Unlha(void *hwnd, const char *cmd, char *out, int size)
{
	char buf[4096], dest[4096], up[1024], *tok[16], *p = buf, *c;
	const char *arc = NULL, *dir = "";
	LHAInputStream *in;
	LHAReader *r;
	LHAFileHeader *h;
	int n = 0, i, headers = 0, files = 0, rc = 0;

	snprintf(buf, sizeof buf, "%s", cmd ? cmd : "");
	for (c = buf; *c; c++)
		if (*c == '\\')
			*c = '/';
	while (n < 16) {
		while (*p == ' ' || *p == '\t')
			p++;
		if (!*p)
			break;
		if (*p == '"') {
			tok[n++] = ++p;
			p = strchr(p, '"');
		} else {
			tok[n++] = p;
			p = strpbrk(p, " \t");
		}
		if (!p)
			break;
		*p++ = 0;
	}
	for (i = 1; i < n; i++)
		if (tok[i][0] == '-')
			continue;
		else if (!arc)
			arc = tok[i];
		else
			dir = tok[i];
	if (n < 1 || strcasecmp(tok[0], "e") || !arc)
		return report(out, size, 1, "unsupported command: %s\n", cmd ? cmd : "");

	in = lha_input_stream_from((char *) arc);
	if (!in)
		return report(out, size, 2, "cannot open %s\n", arc);
	r = lha_reader_new(in);
	lha_reader_set_dir_policy(r, LHA_READER_DIR_PLAIN);
	while ((h = lha_reader_next_file(r)) != NULL) {
		headers++;
		if (!h->filename)
			continue;
		snprintf(dest, sizeof dest, "%s%s%s", dir,
			 *dir && dir[strlen(dir) - 1] != '/' ? "/" : "",
			 stored_name(h, up, sizeof up));
		if (!lha_reader_extract(r, dest, NULL, NULL)) {
			rc = 3;
			break;
		}
		files++;
	}
	lha_reader_free(r);
	lha_input_stream_free(in);
	if (!headers)
		return report(out, size, 2, "not an LZH archive: %s\n", arc);
	if (rc)
		return report(out, size, rc, "cannot extract %s\n", dest);
	return report(out, size, 0, "%d file(s) extracted from %s\n", files, arc);
}
