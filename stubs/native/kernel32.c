/* Stand-in for the kernel32 INI calls KyoteiVote6 declares in Module1.vb:
   GetPrivateProfileString and WritePrivateProfileString, reading and writing the INI file
   for real ([section], key=value, names case-insensitive). Mono loads libkernel32.so for
   Lib "kernel32"; strings arrive as UTF-8, backslashes in the path become '/'. */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

static FILE *open_ini(const char *file, const char *mode)
{
	char *path = strdup(file), *c;
	FILE *f;

	for (c = path; *c; c++)
		if (*c == '\\')
			*c = '/';
	f = fopen(path, mode);
	free(path);
	return f;
}

static char *slurp(const char *file)
{
	FILE *f = open_ini(file, "rb");
	char *t;
	long n;

	if (!f)
		return NULL;
	fseek(f, 0, SEEK_END);
	n = ftell(f);
	rewind(f);
	t = malloc(n + 1);
	t[fread(t, 1, n, f)] = 0;
	fclose(f);
	return t;
}

static void trim(const char **b, const char **e)
{
	while (*b < *e && isspace((unsigned char) **b))
		(*b)++;
	while (*e > *b && isspace((unsigned char) (*e)[-1]))
		(*e)--;
}

static int same(const char *b, const char *e, const char *s)
{
	trim(&b, &e);
	return (size_t) (e - b) == strlen(s) && strncasecmp(b, s, e - b) == 0;
}

/* Finds key in [app]: *line..*next is its line, *val..*val_end its value; *sec_end is where
   the section's last non-blank line ends (NULL when the section is missing). */
static void find(const char *t, const char *app, const char *key, const char **sec_end,
		 const char **line, const char **next, const char **val, const char **val_end)
{
	const char *p = t, *end, *q, *eq, *rb;
	int in = 0;

	*sec_end = *line = NULL;
	for (; *p; p = end) {
		end = strchr(p, '\n');
		end = end ? end + 1 : p + strlen(p);
		for (q = p; q < end && isspace((unsigned char) *q); q++)
			;
		if (q < end && *q == '[') {
			if (in)
				return;
			rb = memchr(q, ']', end - q);
			in = rb && same(q + 1, rb, app);
		} else if (in && (eq = memchr(p, '=', end - p)) && same(p, eq, key)) {
			*line = p;
			*next = end;
			*val = eq + 1;
			*val_end = end;
			trim(val, val_end);
			return;
		}
		if (in && q < end)
			*sec_end = end;
	}
}

int GetPrivateProfileString(const char *app, const char *key, const char *def, char *ret,
			    int size, const char *file)
{
	char *t = slurp(file);
	const char *sec_end, *line = NULL, *next, *v = def ? def : "", *ve = v + strlen(v);
	int n;

	if (t)
		find(t, app, key, &sec_end, &line, &next, &v, &ve);
	n = size > 0 ? ve - v : 0;
	if (n > size - 1)
		n = size - 1;
	if (size > 0) {
		memcpy(ret, v, n);
		ret[n] = 0;
	}
	free(t);
	return n;
}

int WritePrivateProfileString(const char *app, const char *key, const char *value,
			      const char *file)
{
	char *t = slurp(file);
	const char *sec_end, *line, *next, *v, *ve;
	FILE *f;

	if (!t)
		t = strdup("");
	find(t, app, key, &sec_end, &line, &next, &v, &ve);
	f = open_ini(file, "wb");
	if (!f) {
		free(t);
		return 0;
	}
	if (line) {
		fwrite(t, 1, line - t, f);
		fprintf(f, "%s=%s\r\n%s", key, value, next);
	} else if (sec_end) {
		fwrite(t, 1, sec_end - t, f);
		fprintf(f, "%s%s=%s\r\n%s", sec_end[-1] == '\n' ? "" : "\r\n", key, value, sec_end);
	} else {
		fprintf(f, "%s%s[%s]\r\n%s=%s\r\n", t, *t && t[strlen(t) - 1] != '\n' ? "\r\n" : "",
			app, key, value);
	}
	free(t);
	return fclose(f) == 0;
}
